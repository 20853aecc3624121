' Each tick of Timer2 redraws the air-handling layout chosen in Cbo_wtw_k and works out how much
' moisture condenses in each unit, from the absolute humidity of the air before and after it. It
' shows those amounts and their total in g/kg. Per-unit values are computed only for units whose
' condensation marker is already visible, and the markers are switched on or off later in the same
' tick where relative humidity reaches 0.99, so the figures follow the markers set on the previous
' tick. A flag that flips every tick swaps between two images, which makes wet units blink. The
' total for the selected configuration decides which blue drain lines and red circuit arrows are
' drawn, and a counter runs the valve control on every fourth tick once it has cycled from 0.
Imports ZedGraph
Imports System.Math
Imports Mollier_Demo.Module1
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters: draw the layout, reset the condensation fields, compute values
    ''' for units marked on the last tick, update the markers, then sum and draw the drains, and
    ''' finally advance the valve counter. Moving the marker update above the calculation would
    ''' change which units are counted on a given tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' wis_frame is called first, ahead of every drawing call in this handler.
        wis_frame()
        'TEKEN DE TE MODELLEREN CONFIGURATIE...............................................
        Select Case Cbo_wtw_k.SelectedIndex
            ' Configurations 0, 2 and 4 share the heat-exchanger drawing and keep pbx_k_wtw shown,
            ' as does 5. It is hidden for 1, 3, 6, 7 and 8, where other model pictures are drawn.
            Case 0
                pbx_k_wtw.Visible = True
                teken_model_wtw()

            Case 1
                pbx_k_wtw.Visible = False
                teken_model_kruisstroom()

            Case 2
                pbx_k_wtw.Visible = True
                teken_model_wtw()

            Case 3
                pbx_k_wtw.Visible = False
                teken_model_kantherm()
                teken_model_kantherm()

            Case 4
                pbx_k_wtw.Visible = True
                teken_model_wtw()

            Case 5
                pbx_k_wtw.Visible = True
                teken_model_warmtepomp_warmtewisselaar()

            Case 6
                pbx_k_wtw.Visible = False
                teken_model_warmtepomp_warmtewisselaar_hoog_rendement()

            Case 7
                pbx_k_wtw.Visible = False
                teken_model_warmtepomp_warmtewisselaar_adiab_koeling()

            Case 8
                pbx_k_wtw.Visible = False
                teken_model_evmelor_dehumidification_before_heat_cold_regain()

        End Select
        '............................................................................................

        unit_1_cond = 0 : unit_2a_cond = 0 : unit_2b_cond = 0 : unit_3_cond = 0 : unit_4_cond = 0 : unit_5_cond = 0
        ' Resetting every tick makes a unit with no visible marker add 0 to the total. v_cond and
        ' v_terug, which configurations 2 and 3 drain and return, are reset with them.
        unit_6_cond = 0 : unit_7a_cond = 0 : unit_7b_cond = 0 : unit_8_cond = 0 : units_cond = 0 : v_cond = 0 : v_terug = 0 'cummulatieve units-condensatie

        ' flag_cond flips once per tick. Every marker, and the wheel and kantherm pictures, take
        ' image a when it is True and image b when it is False, so each image stays up for one
        ' timer interval and the cycle repeats every two intervals.
        If flag_cond = False Then flag_cond = True Else flag_cond = False '--> Condensatie-indicatie --> knipperen - flag

        'start UNIT-gewijze condensatie berekening + WEERGAVE --------------------------------------------------------------------
        If pbx_munit1_c.Visible = True Then
            ' These per-unit blocks read marker visibility as it was left by the previous tick,
            ' because markers are only updated further down. A unit whose air has just reached
            ' saturation is therefore counted from the next tick onwards.
            Lbl_UNIT1_Con.Visible = True
            ' Unit 1 receives mixed air: the mass-flow-weighted humidity of outdoor air and return
            ' air from unit 7b, minus the humidity leaving unit 1. For example, qm_buit 0.6 at 8
            ' g/kg, qm_rec 0.4 at 10 g/kg and qm_toev 1.0 give 8.8 g/kg in; with 8.5 g/kg out, 0.3
            ' g/kg condenses. This label rounds to one decimal, the others to two.
            unit_1_cond = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev - obj_munit1a.abs_vocht 'condensatie UNIT1
            Lbl_UNIT1_Con.Text = Math.Round(unit_1_cond, 1) & " g/kg"
        Else
            Lbl_UNIT1_Con.Visible = False
        End If

        If pbx_munit2a_c.Visible = True Then
            Lbl_UNIT2a_Con.Visible = True
            ' Unit 2a takes its inlet from the unit 1 outlet. A drier outlet gives a positive
            ' value. A wetter one gives a negative value, which is shown as is but set to 0 before
            ' summing.
            unit_2a_cond = obj_munit1a.abs_vocht - obj_munit2a.abs_vocht '--> "brutto" condensatie UNIT2a
            Lbl_UNIT2a_Con.Text = Math.Round(unit_2a_cond, 2) & " g/kg"
        Else
            Lbl_UNIT2a_Con.Visible = False
        End If

        If pbx_munit2b_c.Visible = True Then
            ' The inlet of unit 2b depends on the configuration: in 0 to 3 it is the unit 1
            ' outlet, and in 5 to 8 it is the 2a outlet. Configuration 4 computes nothing here, so
            ' unit_2b_cond keeps its reset value of 0.
            Select Case Cbo_wtw_k.SelectedIndex

                Case 0
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht '--> "brutto" condensatie UNIT2b
                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Math.Round(unit_2b_cond, 2) & " g/kg"

                Case 1
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht '--> "brutto" condensatie UNIT2b
                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Math.Round(unit_2b_cond, 2) & " g/kg"

                Case 2
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht '--> "brutto" condensatie UNIT2b
                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Math.Round(unit_2b_cond, 2) & " g/kg"

                Case 3
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht '--> "brutto" condensatie UNIT2b
                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Math.Round(unit_2b_cond, 2) & " g/kg"

                Case 4

                Case 5, 6, 7, 8
                    unit_2b_cond = obj_munit2a.abs_vocht - obj_munit2b.abs_vocht '--> "brutto" condensatie UNIT2b
                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Math.Round(unit_2b_cond, 2) & " g/kg"
            End Select
        Else
            Lbl_UNIT2b_Con.Visible = False
        End If

        If pbx_munit3_c.Visible = True Then
            Lbl_UNIT3_Con.Visible = True
            ' Cbo_unit3 selects the unit type. Types 2 and 3 add hsb_unit3_w.Value / 10 to the
            ' inlet humidity before the outlet is subtracted, so a slider at 25 adds 2.5 g/kg.
            ' Index 1, or any index not listed, leaves unit_3_cond at 0 while the label still
            ' shows it.
            Select Case Cbo_unit3.SelectedIndex
                Case 0
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht '--> "brutto" condensatie UNIT3

                Case 2 'WRIJF-TRAP
                    unit_3_cond = obj_munit2b.abs_vocht + hsb_unit3_w.Value / 10 - obj_munit3b.abs_vocht '--> "brutto" condensatie UNIT3

                Case 3
                    unit_3_cond = obj_munit2b.abs_vocht + hsb_unit3_w.Value / 10 - obj_munit3b.abs_vocht '--> "brutto" condensatie UNIT3

                Case 4
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht '--> "brutto" condensatie UNIT3

                Case 5
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht '--> "brutto" condensatie UNIT3

            End Select
            Lbl_UNIT3_Con.Text = Math.Round(unit_3_cond, 2) & " g/kg"
        Else
            Lbl_UNIT3_Con.Visible = False
        End If

        ' Configuration 8 is kept out of this block and handled by the next one. Because this
        ' block's Else hides the label, the two blocks must stay in this order; swapped, the unit
        ' 4 label would be hidden in configuration 8 even with its marker shown.
        If pbx_munit4_c.Visible = True And Cbo_wtw_k.SelectedIndex <> 8 Then
            Lbl_UNIT4_Con.Visible = True
            Select Case Cbo_unit4.SelectedIndex
                Case 0
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht '--> "brutto" condensatie UNIT4

                Case 2 'WRIJF-TRAP
                    ' In configuration 7, unit 4 of type 2 or 3 takes its inlet from the unit 6a
                    ' state instead of the unit 3 outlet.
                    If Cbo_wtw_k.SelectedIndex <> 7 Then
                        unit_4_cond = obj_munit3b.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht '--> "brutto" condensatie UNIT4
                    Else
                        unit_4_cond = obj_munit6a.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht  '--> "brutto" condensatie UNIT4
                    End If

                Case 3
                    If Cbo_wtw_k.SelectedIndex <> 7 Then
                        unit_4_cond = obj_munit3b.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht '--> "brutto" condensatie UNIT4
                    Else
                        unit_4_cond = obj_munit6a.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht  '--> "brutto" condensatie UNIT4
                    End If

                Case 4
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht '--> "brutto" condensatie UNIT4

                ' Type 5 measures against the 4a state rather than the 4b outlet; unit 5 follows
                ' the same rule with 5a.
                Case 5
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4a.abs_vocht '--> "brutto" condensatie UNIT4
            End Select

            Lbl_UNIT4_Con.Text = Math.Round(unit_4_cond, 2) & " g/kg"
        Else
            Lbl_UNIT4_Con.Visible = False
        End If


        ' In configuration 8, unit 4 always uses the plain difference between the 3b and 4b
        ' states, whatever type Cbo_unit4 selects.
        If pbx_munit4_c.Visible = True And Cbo_wtw_k.SelectedIndex = 8 Then
            Lbl_UNIT4_Con.Visible = True
            unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht '--> "brutto" condensatie UNIT4
            Lbl_UNIT4_Con.Text = Math.Round(unit_4_cond, 2) & " g/kg"
        End If

        ' As with unit 4, configuration 8 is handled by the next block. That block must follow
        ' this one, because this Else hides the label.
        If pbx_munit5_c.Visible = True And Cbo_wtw_k.SelectedIndex <> 8 Then
            Lbl_UNIT5_Con.Visible = True
            Select Case Cbo_unit5.SelectedIndex
                Case 0
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5b.abs_vocht '--> "brutto" condensatie UNIT5

                Case 2 'WRIJF-TRAP

                    unit_5_cond = obj_munit4b.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht  '--> "brutto" condensatie UNIT5

                Case 3
                    unit_5_cond = obj_munit4b.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht  '--> "brutto" condensatie UNIT5

                Case 4
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5b.abs_vocht '--> "brutto" condensatie UNIT5

                Case 5
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5a.abs_vocht '--> "brutto" condensatie UNIT5

            End Select
            Lbl_UNIT5_Con.Text = Math.Round(unit_5_cond, 2) & " g/kg"
        Else
            Lbl_UNIT5_Con.Visible = False
        End If

        'Speciaal geval: --> omgekeerde volgorde UNIT 6/5 condensatie ----------------------------------
        If pbx_munit5_c.Visible = True And Cbo_wtw_k.SelectedIndex = 8 Then
            ' Here unit 5 is fed from the unit 6a state, so in configuration 8 the air reaches
            ' unit 5 after unit 6. Types 2 and 3 again add hsb_unit5_w.Value / 10 to the inlet.
            Lbl_UNIT5_Con.Visible = True
            Select Case Cbo_unit5.SelectedIndex
                Case 0
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5b.abs_vocht '--> "brutto" condensatie UNIT5

                Case 2 'WRIJF-TRAP

                    unit_5_cond = obj_munit6a.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht  '--> "brutto" condensatie UNIT5

                Case 3
                    unit_5_cond = obj_munit6a.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht  '--> "brutto" condensatie UNIT5

                Case 4
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5b.abs_vocht '--> "brutto" condensatie UNIT5

                Case 5
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5a.abs_vocht '--> "brutto" condensatie UNIT5

            End Select

            Lbl_UNIT5_Con.Text = Math.Round(unit_5_cond, 2) & " g/kg"
        End If
        '--------------------------------------------------------------------------------------
        If pbx_munit7a_c.Visible = True Then
            Lbl_UNIT7a_Con.Visible = True
            ' Unit 7a gets a value only in configurations 5 to 7, taken from the 6b state into 7a.
            ' In configuration 8 its marker can show, but no value is computed, so it stays 0.
            Select Case Cbo_wtw_k.SelectedIndex
                Case 5
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht '--> "brutto" condensatie UNIT7a
                    Lbl_UNIT7a_Con.Text = Math.Round(unit_7a_cond, 2) & " g/kg"
                Case 6
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht '--> "brutto" condensatie UNIT7a
                    Lbl_UNIT7a_Con.Text = Math.Round(unit_7a_cond, 2) & " g/kg"
                Case 7
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht '--> "brutto" condensatie UNIT7a
                    Lbl_UNIT7a_Con.Text = Math.Round(unit_7a_cond, 2) & " g/kg"
            End Select
        Else
            Lbl_UNIT7a_Con.Visible = False
        End If

        If pbx_munit7b_c.Visible = True Then
            Lbl_UNIT7b_Con.Visible = True
            ' The inlet of unit 7b is the 6a state in configurations 0 to 4 and the 7a outlet in 5
            ' to 7; configuration 8 never shows this marker.
            Select Case Cbo_wtw_k.SelectedIndex

                Case 0
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

                Case 1
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

                Case 2 'met CONDENSATIE RETOUR
                    ' Configurations 2 and 3 split the raw 6a-to-7b difference by the
                    ' Hsb_tw_v_rendement percentage: v_terug is the share returned and v_cond the
                    ' rest, which the label and the total use. With the slider at 70 and 2.0 g/kg
                    ' raw, v_terug is 1.4 and v_cond 0.6 g/kg. The raw value is held in
                    ' unit_7a_cond, which both of these totals leave out.
                    unit_7a_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    v_terug = Hsb_tw_v_rendement.Value * unit_7a_cond * 0.01
                    lbl_v_terug.Text = Math.Round(v_terug, 2) & " g/kg"
                    v_cond = (100 - Hsb_tw_v_rendement.Value) * unit_7a_cond * 0.01
                    Lbl_UNIT7b_Con.Text = Math.Round(v_cond, 2) & " g/kg"

                Case 3 'met CONDENSATIE RETOUR
                    unit_7a_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    v_terug = Hsb_tw_v_rendement.Value * unit_7a_cond * 0.01
                    lbl_v_terug.Text = Math.Round(v_terug, 2) & " g/kg"
                    v_cond = (100 - Hsb_tw_v_rendement.Value) * unit_7a_cond * 0.01
                    Lbl_UNIT7b_Con.Text = Math.Round(v_cond, 2) & " g/kg"

                Case 4
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

                Case 5
                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

                Case 6
                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

                Case 7
                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht '--> "brutto" condensatie UNIT7b
                    Lbl_UNIT7b_Con.Text = Math.Round(unit_7b_cond, 2) & " g/kg"

            End Select
        Else
            Lbl_UNIT7b_Con.Visible = False
        End If

        If pbx_munit8_c.Visible = True Then
            Lbl_UNIT8_Con.Visible = True
            Select Case Cbo_wtw_k.SelectedIndex
                Case 8
                    ' Unit 8 takes its inlet from the unit 5 outlet and gets a value only in
                    ' configuration 8, the only one that switches its marker on.
                    unit_8_cond = obj_munit5b.abs_vocht - obj_munit8.abs_vocht
                    Lbl_UNIT8_Con.Text = Math.Round(unit_8_cond, 2) & " g/kg"
            End Select
        Else
            Lbl_UNIT8_Con.Visible = False
        End If
        '-----------------------------------------------------------
        If pbx_munit1_c.Visible = True Or pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Or _
              pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True _
             Or pbx_munit7a_c.Visible = True Or pbx_munit7b_c.Visible = True Or pbx_munit8_c.Visible = True Then

            ' A negative difference means the air picked up moisture. It is set to 0 only after
            ' the labels were written, so a label can show a negative figure while the total
            ' counts 0. When no marker is shown, every value is still 0 from the reset, so
            ' skipping this block changes nothing.
            If unit_1_cond < 0 Then unit_1_cond = 0
            If unit_2a_cond < 0 Then unit_2a_cond = 0
            If unit_2b_cond < 0 Then unit_2b_cond = 0
            If unit_3_cond < 0 Then unit_3_cond = 0
            If unit_4_cond < 0 Then unit_4_cond = 0
            If unit_5_cond < 0 Then unit_5_cond = 0
            If unit_7a_cond < 0 Then unit_7a_cond = 0
            If unit_7b_cond < 0 Then unit_7b_cond = 0
            If unit_8_cond < 0 Then unit_8_cond = 0

        End If
        ' A unit is marked wet once its relative humidity reaches 0.99. Units 1 and 2a also need
        ' their frame to be visible, and unit 1 is never marked in configuration 8.
        If obj_munit1a.rel_vocht >= 0.99 And fra_unit1a.Visible = True And Cbo_wtw_k.SelectedIndex <> 8 Then
            pbx_munit1_c.Visible = True
            If flag_cond = True Then pbx_munit1_c.Image = mcondens_a.Image Else pbx_munit1_c.Image = mcondens_b.Image

        Else
            pbx_munit1_c.Visible = False
        End If

        If obj_munit2a.rel_vocht >= 0.99 And fra_unit2a.Visible = True Then
            pbx_munit2a_c.Visible = True
            If flag_cond = True Then pbx_munit2a_c.Image = mcondens_a.Image Else pbx_munit2a_c.Image = mcondens_b.Image
        Else
            pbx_munit2a_c.Visible = False
        End If

        ' Unit 2b is marked on humidity alone, in every configuration.
        If obj_munit2b.rel_vocht >= 0.99 Then
            pbx_munit2b_c.Visible = True
            If flag_cond = True Then pbx_munit2b_c.Image = mcondens_a.Image Else pbx_munit2b_c.Image = mcondens_b.Image
        Else
            pbx_munit2b_c.Visible = False
        End If

        ' For units 3, 4 and 5, either the a or the b state at 0.99 is enough. Unit 3 is excluded
        ' in configuration 8, unit 4 in 6, and unit 5 in 6 and 7.
        If (obj_munit3a.rel_vocht >= 0.99 Or obj_munit3b.rel_vocht >= 0.99) And Cbo_wtw_k.SelectedIndex <> 8 Then
            pbx_munit3_c.Visible = True
            If flag_cond = True Then pbx_munit3_c.Image = mcondens_a.Image Else pbx_munit3_c.Image = mcondens_b.Image
        Else
            pbx_munit3_c.Visible = False
        End If

        If (obj_munit4a.rel_vocht >= 0.99 Or obj_munit4b.rel_vocht >= 0.99) And Cbo_wtw_k.SelectedIndex <> 6 Then
            pbx_munit4_c.Visible = True
            If flag_cond = True Then pbx_munit4_c.Image = mcondens_a.Image Else pbx_munit4_c.Image = mcondens_b.Image
        Else
            pbx_munit4_c.Visible = False
        End If

        If (obj_munit5a.rel_vocht >= 0.99 Or obj_munit5b.rel_vocht >= 0.99) And _
            Cbo_wtw_k.SelectedIndex <> 6 And Cbo_wtw_k.SelectedIndex <> 7 Then
            pbx_munit5_c.Visible = True
            If flag_cond = True Then pbx_munit5_c.Image = mcondens_a.Image Else pbx_munit5_c.Image = mcondens_b.Image
        Else
            pbx_munit5_c.Visible = False
        End If

        ' Unit 7a is marked only in configurations 5 to 8, unit 7b in all but 8, and unit 8 only
        ' in 8.
        If (obj_munit7a.rel_vocht >= 0.99 And (Cbo_wtw_k.SelectedIndex >= 5 And Cbo_wtw_k.SelectedIndex <= 8)) Then
            pbx_munit7a_c.Visible = True
            If flag_cond = True Then pbx_munit7a_c.Image = mcondens_a.Image Else pbx_munit7a_c.Image = mcondens_b.Image
        Else
            pbx_munit7a_c.Visible = False
        End If

        If obj_munit7b.rel_vocht >= 0.99 And Cbo_wtw_k.SelectedIndex <> 8 Then
            pbx_munit7b_c.Visible = True
            If flag_cond = True Then pbx_munit7b_c.Image = mcondens_a.Image Else pbx_munit7b_c.Image = mcondens_b.Image
        Else
            pbx_munit7b_c.Visible = False
        End If

        If obj_munit8.rel_vocht >= 0.99 And Cbo_wtw_k.SelectedIndex = 8 Then
            pbx_munit8_c.Visible = True
            If flag_cond = True Then pbx_munit8_c.Image = mcondens_a.Image Else pbx_munit8_c.Image = mcondens_b.Image
        Else
            pbx_munit8_c.Visible = False
        End If
        '-------------------------------------------------------------

        Select Case Cbo_wtw_k.SelectedIndex

            ' Configurations 0, 2, 4 and 5 first add every unit except 8. Configuration 2 then
            ' replaces that sum with one that leaves out 2a and 7a and uses v_cond as the 7b
            ' share.
            Case 0, 2, 4, 5
                units_cond = unit_1_cond + unit_2a_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + unit_7a_cond + unit_7b_cond

                If Cbo_wtw_k.SelectedIndex = 2 Then
                    units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + v_cond
                    If flag_cond = True Then
                        ' In configuration 2 the wheel picture blinks with the same flag as the
                        ' markers, whether or not anything condenses.
                        pbx_k_wtw.Image = warmtewiel_a.Image
                    Else
                        pbx_k_wtw.Image = warmtewiel_b.Image
                    End If
                End If

                If Cbo_wtw_k.SelectedIndex = 5 Then
                    ' Configuration 5 draws a red arrow in three legs: 10 pixels down from the
                    ' bottom centre of the unit 7b frame, across to the centre line of the unit 2b
                    ' frame, then vertically along that line. Each leg starts where the last one
                    ' ended, because x1 or y1 is reset to the previous end point. With fra_unit7b
                    ' at Left 100, Width 80, Top 50 and Height 40, the first leg runs from (140,
                    ' 90) to (140, 100).
                    x1 = fra_unit7b.Left + 0.5 * fra_unit7b.Width
                    y1 = fra_unit7b.Top + fra_unit7b.Height
                    y2 = y1 + 10
                    x2 = x1
                    teken_pijl_rood(munits, x1, y1, x2, y2)

                    x2 = fra_unit2b.Left + 0.5 * fra_unit2b.Width
                    y1 = y2

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                    y2 = fra_unit2b.Top + fra_unit2a.Height
                    x1 = x2

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                End If

                ' The total and the drain lines are drawn only when the sum is positive. Otherwise
                ' the total label is emptied and no lines appear, even if a marker is showing.
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Math.Round(units_cond, 2) & " g/kg"

                    'teken condensorleidingen
                    x1 = pbx_munit1_c.Left : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = y1 : x2 = munits.Width - 8

                    ' All horizontal drains here share one height, just under the unit 1 marker,
                    ' since only x1 changes per unit. Each runs from its marker's left edge to the
                    ' collector at munits.Width - 8. Unit 7b is the exception and gets a height
                    ' just under its own marker.
                    If pbx_munit1_c.Visible = True Then
                        x1 = pbx_munit1_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2a_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit7b_c.Visible = True Then
                        x1 = pbx_munit7b_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit1_c.Visible = True Or pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Or _
                        pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then
                        ' The vertical collector runs from the shared drain height down to 10
                        ' pixels below the top of the total label. It is drawn only when one of
                        ' units 1 to 5 drains, not for unit 7b alone.
                        x2 = munits.Width - 8 : x1 = x2 : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                Else
                    Lbl_UNITs_Con.Text = ""
                End If


            Case 1, 6, 7

                ' Configurations 1, 6 and 7 leave unit 2a out of the total. Unit 1 drains by a
                ' detour: a short line under its marker, down along its left edge to the height
                ' under the unit 3 marker, then across to the collector.
                units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + unit_7a_cond + unit_7b_cond
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Math.Round(units_cond, 2) & " g/kg"

                    If pbx_munit1_c.Visible = True Then
                        x1 = pbx_munit1_c.Left : x2 = pbx_munit1_c.Left + pbx_munit1_c.Width : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x2 = x1 : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2
                        teken_lijn_blauw(x1, y1, x2, y2)

                        y1 = y2 : x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit2a_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left : y1 = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 2 : y2 = y1 : x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left : y1 = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 2 : y2 = y1 : x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit7a_c.Visible = True Then
                        x1 = pbx_munit7a_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit7b_c.Visible = True Then
                        x1 = pbx_munit7b_c.Left : x2 = munits.Width - 8 : y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    ' Only configuration 7 draws a vertical collector here, from under the unit 4
                    ' marker down to the total label.
                    If Cbo_wtw_k.SelectedIndex = 7 And pbx_munit4_c.Visible = True Then
                        x1 = munits.Width - 8 : x2 = x1 : y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2 : y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                Else
                    Lbl_UNITs_Con.Text = ""
                End If

                ' Configurations 6 and 7 draw the heat-pump circuit as three red legs. They run
                ' from the top centre of the unit 2b frame to the middle height of pbx_heatpump2,
                ' across to the centre of the unit 7b frame, and on to the top of that frame.
                If Cbo_wtw_k.SelectedIndex = 6 Or Cbo_wtw_k.SelectedIndex = 7 Then
                    x1 = fra_unit2b.Left + 0.5 * fra_unit2b.Width
                    y1 = fra_unit2b.Top
                    y2 = pbx_heatpump2.Top + 0.5 * pbx_heatpump2.Height
                    x2 = x1

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                    x2 = fra_unit7b.Left + 0.5 * fra_unit7b.Width
                    y1 = y2

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                    y2 = fra_unit7b.Top
                    x1 = x2

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                End If


            Case 3
                ' Configuration 3 totals like configuration 2, with v_cond as the 7b share, and
                ' blinks the kantherm picture with the marker flag.
                units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + v_cond
                If flag_cond = True Then
                    pbx_kantherm.Image = kantherm_a.Image
                Else
                    pbx_kantherm.Image = kantherm_b.Image
                End If

                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Math.Round(units_cond, 2) & " g/kg"

                    'teken condensorleidingen
                    x1 = pbx_munit1_c.Left : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = y1 : x2 = munits.Width - 8

                    If pbx_munit1_c.Visible = True Then
                        x1 = pbx_munit1_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    x1 = pbx_munit1_c.Left : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = y1 : x2 = munits.Width - 8

                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit7b_c.Visible = True Then
                        ' The unit 7b drain leaves from the marker's right edge and runs to 10
                        ' pixels left of the kantherm picture. It then drops to a height taken
                        ' from the bottom of munit6a plus the marker height, and runs across to
                        ' the collector.
                        x1 = pbx_munit7b_c.Left + pbx_munit7b_c.Width
                        x2 = pbx_kantherm.Left - 10 : y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)

                        y2 = munit6a.Top + munit6a.Height + pbx_munit7b_c.Height + 2
                        x1 = x2
                        teken_lijn_blauw(x1, y1, x2, y2)

                        y1 = y2 : x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    ' In this configuration the vertical line to the total label is drawn only
                    ' when unit 3, 4 or 5 drains.
                    If pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then
                        x2 = munits.Width - 8 : x1 = x2 : y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2 : y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                Else
                    Lbl_UNITs_Con.Text = ""
                End If

            Case 8

                ' Configuration 8 totals units 2a, 2b, 4, 5 and 8 only. Units 1, 3 and 7b cannot
                ' be marked here, and 7a, whose marker can show, has no value.
                units_cond = unit_2a_cond + unit_2b_cond + unit_4_cond + unit_5_cond + unit_8_cond
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Math.Round(units_cond, 2) & " g/kg"
                    ' Each drain runs from the marker's right edge leftwards to 20 pixels beyond
                    ' its left edge, then down to 3 pixels below the top of the total label. A
                    ' shared horizontal line then joins these drops to the label's right edge.
                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left + pbx_munit2b_c.Width : y1 = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 2 : y2 = y1
                        x2 = pbx_munit2b_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x1 = x2 : y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2a_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left + pbx_munit2a_c.Width : y1 = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 2 : y2 = y1
                        x2 = pbx_munit2a_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x1 = x2 : y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left - 20 : x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width : y1 = Lbl_UNITs_Con.Top + 3 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left + pbx_munit5_c.Width : y1 = pbx_munit5_c.Top + pbx_munit5_c.Height + 2 : y2 = y1
                        x2 = pbx_munit5_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x1 = x2 : y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left + pbx_munit4_c.Width : y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2 : y2 = y1
                        x2 = pbx_munit4_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x1 = x2 : y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit4_c.Left - 20 : x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width : y1 = Lbl_UNITs_Con.Top + 3 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit8_c.Visible = True Then
                        x1 = pbx_munit8_c.Left + pbx_munit8_c.Width : x2 = pbx_munit8_c.Left - 20 : y1 = pbx_munit8_c.Top + pbx_munit8_c.Height + 2 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2 : y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                        x1 = pbx_munit8_c.Left - 20 : x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width : y1 = Lbl_UNITs_Con.Top + 3 : y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                Else
                    Lbl_UNITs_Con.Text = ""
                End If


                If Cbo_wtw_k.SelectedIndex = 8 Then
                    ' The red arrow starts at the left edge of the unit 2b frame, at the vertical
                    ' centre of Pbx_unit2b (its Top is added to the frame's Top). It runs across
                    ' to the centre of pbx_heatpump, then vertically to the bottom of pbx_plus.
                    x1 = fra_unit2b.Left '--> BEGIN
                    x2 = pbx_heatpump.Left + 0.5 * pbx_heatpump.Width
                    y1 = fra_unit2b.Top + Pbx_unit2b.Top + 0.5 * Pbx_unit2b.Height : y2 = y1 '--> EINDE

                    teken_pijl_rood(munits, x1, y1, x2, y2)

                    x1 = x2 : y2 = pbx_plus.Top + pbx_plus.Height
                    teken_pijl_rood(munits, x1, y1, x2, y2)

                End If

        End Select

        'sturing kleppen --------------------------------------------------------------------------

        If teller3 = 3 Then
            ' sturing_kleppen runs when teller3 reaches 3, and the counter then restarts at 0.
            ' Starting from 0, the counter reads 1, 2 and 3 on the next three ticks, and the call
            ' comes on the fourth.
            sturing_kleppen()
            teller3 = 0
        Else
            teller3 = 1 + teller3
        End If

    End Sub
End Class
