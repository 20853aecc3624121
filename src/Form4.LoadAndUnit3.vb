' Sets up a mixed-air unit calculator form and reacts to the controls of unit 3 and the COP
' sliders. On load it works out the outside air pressure from the altitude slider and computes the
' outside and fresh-air states through berekening. It then derives supply, recirculation, outside
' and exhaust air flows from the flow and damper sliders, and fills the combo boxes in the
' language chosen by taal. Picking an entry in Cbo_unit3 sets the unit's status string, picture,
' slider range and label unit. The scroll handlers then copy the slider value divided by 10 into
' the shared unit objects. The combo lists must be filled before the default SelectedIndex values
' are set, because setting them fires the selection handlers.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads: it reads the current slider positions into the shared unit
    ''' objects and labels, then selects the default combo entries.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Altitude in metres comes straight from the slider, and pressure falls 1 mBar per 9.6 m:
        ' at 96 m it gives 1013 - 10 = 1003.0 mBar, rounded to one decimal.
        obj_buiten.hoogte = hsb_mb_ld.Value
        obj_buiten.luchtdruk = Math.Round(1013 - (obj_buiten.hoogte / 9.6), 1)

        ' The title bar shows the version string together with the altitude and the derived
        ' outside pressure.
        Me.Text = str_versie & "Mixed_air_units         " & str_hoogte & " " & obj_buiten.hoogte & "  M        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "

        lbl_e_input2.Visible = False
        'plaatjes verbergen
        '-------------------------------------
        mpomp.Visible = False
        ' These hidden picture boxes stay on the form as an image source; the unit 3 handler
        ' copies their Image into munit3_pic (for example mkoelen.Image for cooling).
        warmtepomp.Visible = False
        mwarmtewiel.Visible = False
        mverwarmen.Visible = False
        mkoelen.Visible = False
        mbevochtigen.Visible = False
        mventilator.Visible = False
        mcondens_a.Visible = False
        mcondens_b.Visible = False
        mcondens_c.Visible = False
        kantherm_a.Visible = False
        kantherm_b.Visible = False
        warmtewiel_a.Visible = False
        warmtewiel_b.Visible = False
        warmtepomp_2.Visible = False
        heatexchange.Visible = False

        ' teken_model_wtw runs here and again at the end of Load, after Cbo_wtw_k has received its
        ' default selection.
        teken_model_wtw()

        pbx_munit1_c.Visible = False
        pbx_munit2b_c.Visible = False
        pbx_munit3_c.Visible = False
        pbx_munit4_c.Visible = False
        pbx_munit5_c.Visible = False
        pbx_munit7a_c.Visible = False
        pbx_min.Visible = False
        pbx_plus.Visible = False
        'luchtdruk
        '-------------------------
        obj_munit1a.luchtdruk = 1013
        ' Unlike obj_buiten, which uses the altitude-corrected pressure, these unit objects are
        ' set to a fixed 1013 mBar before any of them is calculated.
        obj_munit1b.luchtdruk = 1013
        obj_munit2a.luchtdruk = 1013
        obj_munit2b.luchtdruk = 1013
        obj_munit3a.luchtdruk = 1013
        obj_munit3b.luchtdruk = 1013
        obj_munit4b.luchtdruk = 1013
        obj_munit5b.luchtdruk = 1013
        obj_munit6a.luchtdruk = 1013
        obj_munit6b.luchtdruk = 1013
        obj_munit7a.luchtdruk = 1013

        obj_munit7b.luchtdruk = 1013
        obj_munit8.luchtdruk = 1013

        obj_wtw_a.luchtdruk = 1013
        obj_wtw_b.luchtdruk = 1013

        '-----------------------------------------
        'berekening obj_buiten
        '-----------------------------------------

        obj_buiten.temp = hsb_mb_t.Value / 10
        ' Sliders hold scaled integers: temperature in tenths of a degree and humidity in percent,
        ' so 215 gives 21.5 and 50 gives a fraction of 0.5.
        obj_buiten.rel_vocht = hsb_mb_rv.Value / 100


        ' The outside air state is computed from the object's own pressure, temperature and
        ' relative humidity fields.
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_buiten.ntb, obj_buiten.enthalpie)

        'afvoer_unit
        '-----------------------

        mbuitenunit.Text = str_buitenunit
        fra_unit8.Text = str_afvoerunit
        ' Called after the outside and exhaust frame captions have received their language
        ' strings.
        tekst_bunit()

        'verse luchtunit
        '---------------------------
        obj_munit6a.temp = hsb_unit6_t.Value / 10
        obj_munit6a.rel_vocht = hsb_unit6_rv.Value / 100
        ' abs_vocht and ntb are zeroed before berekening; afterwards abs_vocht and enthalpie are
        ' read back and shown rounded to two decimals.
        obj_munit6a.abs_vocht = 0
        obj_munit6a.ntb = 0
        obj_munit6a.berekening(obj_munit6a.luchtdruk, obj_munit6a.temp, obj_munit6a.rel_vocht, obj_munit6a.abs_vocht, obj_munit6a.ntb, obj_munit6a.enthalpie)
        Lbl_UNIT6a_T.Text = obj_munit6a.temp & " 'C"
        Lbl_UNIT6a_abs.Text = Math.Round(obj_munit6a.abs_vocht, 2) & " g/kg "
        Lbl_UNIT6a_ekj.Text = Math.Round(obj_munit6a.enthalpie, 2) & " kJ"


        '-----------------------------------------------------------------------
        'waarde tbv control-eenheden mUnit3, mUnit4 en mUnit5 en restwaarmte*/
        '------------------------------------------------------------------------

        obj_munit3b.waarde = hsb_unit3_w.Value
        ' Here waarde takes the raw slider value. For unit 3, the default selection made at the
        ' end of Load runs Cbo_unit3_SelectedIndexChanged, which replaces waarde with Value / 10
        ' and rewrites its label.
        obj_munit4b.waarde = hsb_unit4_w.Value
        obj_munit5b.waarde = hsb_unit5_w.Value

        Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " C"
        Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " C"
        Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " g/Kg"

        'waarde tbv restwarmte*/
        '--------------------
        wtw_rendement = Hsb_wtw_w.Value
        ' The damper slider gives the recirculation percentage, so the label shows the outside-air
        ' share: a value of 30 shows "70%".
        lbl_klep_servo.Text = (100 - hsb_kleppen.Value) & "%"
        lbl_wtw_waarde.Text = wtw_rendement

        '-----------------------------------------------------------------------
        'hoeveelheden buitenlucht, recirculatielucht, afvoerlucht en toevoer/
        '------------------------------------------------------------------------

        'waarde tbv qm*/
        '--------------------
        Lbl_UNIT6a_T.Text = hsb_unit6_t.Value / 10 & " 'C"
        ' This overwrites the temperature label set just after berekening with the same value,
        ' taken directly from the slider.
        Lbl_UNIT6a_rv.Text = hsb_unit6_rv.Value & " %"


        ' The flow slider is in tenths of kg/s, so 50 gives 5 kg/s of supply air.
        qm_toev = hsb_flow.Value / 10
        fra_qm_toev.Text = qm_toev & " kg /s"

        ' kleppen / 1000 * flow equals (kleppen / 100) * (flow / 10), the recirculated share of
        ' the supply flow. With kleppen 30 and flow 50, qm_rec = 1.5 and qm_buit = 3.5, which
        ' together make qm_toev = 5.
        qm_rec = hsb_kleppen.Value / 1000 * hsb_flow.Value
        lbl_qm_rec.Text = qm_rec & " kg/s"
        qm_buit = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value
        lbl_qm_buit.Text = qm_buit & " kg /s"
        ' Dividing by 1.2 converts mass flow to volume flow: 3.5 kg/s gives 2.92 m³/s, and times
        ' 3600 gives 10500 m³/h.
        lbl_qm_buit_m3.Text = Math.Round(qm_buit / 1.2, 2) & " m³/s"
        lbl_qm_buit_m3_h.Text = Math.Round(qm_buit / 1.2 * 3600, 2) & " m³/h"

        ' Exhaust uses the same formula as outside air, so the exhaust flow always equals the
        ' outside air intake.
        qm_afv = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value
        lbl_qm_afv.Text = qm_afv & " kg /s"
        lbl_qm_afv_m3.Text = Math.Round(qm_afv / 1.2, 2) & " m³/s"
        lbl_qm_afv_m3_h.Text = Math.Round(qm_afv / 1.2 * 3600, 2) & " m³/h"

        ' The supply volume flows are stored already rounded, unlike the outside and exhaust
        ' values, which are rounded only for display.
        qm_toev_m3 = Math.Round(qm_toev / 1.2, 2)
        qm_toev_m3_h = Math.Round(qm_toev / 1.2 * 3600, 2)
        Lbl_qm_toev_m3.Text = qm_toev_m3 & " m³/s"
        Lbl_qm_toev_m3_h.Text = qm_toev_m3_h & " m³/h"


        '-----------------------------------------------------------------------
        'cop waarde tbv control-eenheden mUnit3, mUnit4 en mUnit5 en restwaarmte*/
        '------------------------------------------------------------------------
        obj_munit3b.cop = hsb_unit3_w_cop.Value / 10
        ' COP sliders are in tenths (35 gives 3.5). The labels start hidden because the unit 3
        ' handler shows the COP label only in heat-pump mode.
        Lbl_mUNIT_3_W_cop.Text = "cop=" & hsb_unit3_w_cop.Value / 10
        Lbl_mUNIT_3_W_cop.Visible = False

        obj_munit4b.cop = hsb_unit4_w_cop.Value / 10
        Lbl_mUNIT_4_W_cop.Text = "cop=" & hsb_unit4_w_cop.Value / 10
        Lbl_mUNIT_4_W_cop.Visible = False

        obj_munit5b.cop = hsb_unit5_w_cop.Value / 10
        Lbl_mUNIT_5_W_cop.Text = "cop=" & hsb_unit5_w_cop.Value / 10
        Lbl_mUNIT_5_W_cop.Visible = False

        'cop waarde tbv restwarmte*/
        '--------------------
        obj_wtw_b.cop = Hsb_wtw_w_cop.Value / 10
        ' The unit 7b temperature starts equal to the fresh-air unit temperature computed above.
        obj_munit7b.temp = obj_munit6a.temp
        Dim j As Integer
        ' Fills rows 1 to 5 of org with four values each: for j = 3 the row is (2, 30, 30, 35).
        For j = 1 To 5
            org(j, 1) = 2
            org(j, 2) = j * 10
            org(j, 3) = 30
            org(j, 4) = j * 10 + 5
        Next

        ' Fills rows 6 to 11 with a different pattern: for j = 6 the row is (10, 1, 15, 21).
        For j = 6 To 11
            org(j, 1) = (j - 5) * 10
            org(j, 2) = 1
            org(j, 3) = (j - 5) * 10 + 5
            org(j, 4) = 21
        Next


        ' The entries appear in the same order in each language, because the handlers switch on
        ' the index (0 cool, 1 heat, 2 and 3 humidify, 4 fan, 5 heat pump, 6 empty), not on the
        ' text. A taal value other than 0, 1 or 2 leaves the lists empty, so the index assignments
        ' below would fall outside the lists.
        Select Case taal
            Case 0
                Cbo_unit3.Items.Add("Koelen")
                Cbo_unit3.Items.Add("Verwarmen")
                Cbo_unit3.Items.Add("Bev:stoom")
                Cbo_unit3.Items.Add("Bev:water")
                Cbo_unit3.Items.Add("Ventilator")
                Cbo_unit3.Items.Add("Warmtepomp")
                Cbo_unit3.Items.Add("Leeg")

                Cbo_unit4.Items.Add("Koelen")
                Cbo_unit4.Items.Add("Verwarmen")
                Cbo_unit4.Items.Add("Bev:stoom")
                Cbo_unit4.Items.Add("Bev:water")
                Cbo_unit4.Items.Add("Ventilator")
                Cbo_unit4.Items.Add("Warmtepomp")
                Cbo_unit4.Items.Add("Leeg")


                Cbo_unit5.Items.Add("Koelen")
                Cbo_unit5.Items.Add("Verwarmen")
                Cbo_unit5.Items.Add("Bev:stoom")
                Cbo_unit5.Items.Add("Bev:water")
                Cbo_unit5.Items.Add("Ventilator")
                Cbo_unit5.Items.Add("Warmtepomp")
                Cbo_unit5.Items.Add("Leeg")

            Case 1
                Cbo_unit3.Items.Add("Cool")
                Cbo_unit3.Items.Add("Heating")
                Cbo_unit3.Items.Add("Hum:steam")
                Cbo_unit3.Items.Add("Hum:water")
                Cbo_unit3.Items.Add("Ventilator")
                Cbo_unit3.Items.Add("heatpump")
                Cbo_unit3.Items.Add("Empty")

                Cbo_unit4.Items.Add("Cool")
                Cbo_unit4.Items.Add("Heating")
                Cbo_unit4.Items.Add("Hum:steam")
                Cbo_unit4.Items.Add("Hum:water")
                Cbo_unit4.Items.Add("Ventilator")
                Cbo_unit4.Items.Add("Heatpump")
                Cbo_unit4.Items.Add("Empty")

                Cbo_unit5.Items.Add("cool")
                Cbo_unit5.Items.Add("heating")
                Cbo_unit5.Items.Add("Hum:steam")
                Cbo_unit5.Items.Add("Hum:water")
                Cbo_unit5.Items.Add("Ventilator")
                Cbo_unit5.Items.Add("Heatpump")
                Cbo_unit5.Items.Add("Empty")

            Case 2
                Cbo_unit3.Items.Add("Kühlen")
                Cbo_unit3.Items.Add("Erwärmung")
                Cbo_unit3.Items.Add("Bef:Dampf")
                Cbo_unit3.Items.Add("Bef:Wasser")
                Cbo_unit3.Items.Add("ventilator")

                Cbo_unit3.Items.Add("Wärmepump")
                Cbo_unit3.Items.Add("Leer")

                Cbo_unit4.Items.Add("Kühlen")
                Cbo_unit4.Items.Add("Erwärmung")
                Cbo_unit4.Items.Add("Bef:Dampf")
                Cbo_unit4.Items.Add("Bef:Wasser")
                Cbo_unit4.Items.Add("ventilator")
                Cbo_unit4.Items.Add("Wärmepump")
                Cbo_unit4.Items.Add("Leer")

                Cbo_unit5.Items.Add("Kühlen")
                Cbo_unit5.Items.Add("Erwärmung")
                Cbo_unit5.Items.Add("Bef:Dampf")
                Cbo_unit5.Items.Add("Bef:Wasser")
                Cbo_unit5.Items.Add("ventilator")
                Cbo_unit5.Items.Add("Wärmepump")
                Cbo_unit5.Items.Add("Leer")

        End Select


        ' The nine recovery types are also listed in the same order in every language, so the
        ' selected index means the same thing whatever language is shown.
        Select Case taal
            Case 0
                Cbo_wtw_k.Items.Add("Twincool ")
                Cbo_wtw_k.Items.Add("Kruisstroomwisselaar ")
                Cbo_wtw_k.Items.Add("Warmtewiel ")
                Cbo_wtw_k.Items.Add("Kantherm ")
                Cbo_wtw_k.Items.Add("Warmtepomp ")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtewisselaar ")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtew. hoog rendement")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtew. & Adiabatische koeling ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")
            Case 1
                Cbo_wtw_k.Items.Add("twincool ")
                Cbo_wtw_k.Items.Add("Crossflow ")
                Cbo_wtw_k.Items.Add("Heatwheel ")
                Cbo_wtw_k.Items.Add("Kantherm ")
                Cbo_wtw_k.Items.Add("Heatpump ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger efficient ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger & Adiab.Cooling ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")

            Case 2
                Cbo_wtw_k.Items.Add("twincool ")
                Cbo_wtw_k.Items.Add("Kreuzverflussiger ")
                Cbo_wtw_k.Items.Add("Wärmerad ")
                Cbo_wtw_k.Items.Add("Kantherm ")
                Cbo_wtw_k.Items.Add("Wärmepump ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruckgewin ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruck.& efficient ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruck & Adiab.Kühlen ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")
        End Select


        'default instellingen laden
        '---------------------------
        Cbo_unit3.SelectedIndex = 1
        Cbo_unit4.SelectedIndex = 3
        Cbo_unit5.SelectedIndex = 4
        Cbo_wtw_k.SelectedIndex = 0

        teken_model_wtw()

    End Sub

    ''' <summary>
    ''' Rotates the point (X, Y) about the centre (xd, yd) by alpha radians and returns the result
    ''' through the ByRef parameters. For example, (1, 0) rotated about (0, 0) by pi/2 gives (0, 1).
    ''' ax, ay, xr and yr are not declared here, so the method writes to variables outside it.
    ''' </summary>
    Sub roteren(ByVal X, ByVal Y, ByVal xd, ByVal yd, ByVal alpha, ByRef xnieuw, ByRef ynieuw)
        ax = X - xd
        ay = Y - yd
        xr = ax * Math.Cos(alpha) - ay * Math.Sin(alpha)
        yr = ay * Math.Cos(alpha) + ax * Math.Sin(alpha)
        xnieuw = xr + xd
        ynieuw = yr + yd
    End Sub

    ''' <summary>
    ''' Each index sets obj_munit3b.status, swaps the unit picture and reconfigures hsb_unit3_w.
    ''' Every mode except the heat pump then stores waarde as Value / 10 in the unit shown on the
    ''' label.
    ''' </summary>
    Private Sub Cbo_unit3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbo_unit3.SelectedIndexChanged
        Select Case Cbo_unit3.SelectedIndex
            Case 0 'koelen

                obj_munit3b.status = "koelen"
                ' Centres the picture within munit3: if munit3 is 100 wide and the picture is 32
                ' wide, Left = 50 - 16 = 34.
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width


                munit3_pic.Image = mkoelen.Image
                hsb_unit3_w.Enabled = True
                ' The slider range -40..0 covers -4.0..0 °C, and the default -10 gives -1.0 °C.
                hsb_unit3_w.Minimum = -40
                hsb_unit3_w.Maximum = 0
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 10
                hsb_unit3_w.Value = -10
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " 'C"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                munit3_pic.Width = 32
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            Case 1 'verwarmen
                obj_munit3b.status = "verwarmen"
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width

                munit3_pic.Image = mverwarmen.Image
                hsb_unit3_w.Enabled = True
                ' The range 0..50 covers 0..5.0 °C, and the default 20 gives 2.0 °C.
                hsb_unit3_w.Minimum = 0
                hsb_unit3_w.Maximum = 50
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 10
                hsb_unit3_w.Value = 20
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " 'C"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                munit3_pic.Width = 32
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False


            ' Steam and water humidifying share identical settings: the range covers 0..5.0 g/kg,
            ' and the default 1 gives 0.1 g/kg.
            Case 2, 3 'bevochtigen
                obj_munit3b.status = "bevochtigen"
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width

                munit3_pic.Image = mbevochtigen.Image
                hsb_unit3_w.Enabled = True
                hsb_unit3_w.Minimum = 0
                hsb_unit3_w.Maximum = 50
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 10
                hsb_unit3_w.Value = 1
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " g/kg"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                munit3_pic.Width = 32
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            Case 4 ' ventilator
                obj_munit3b.status = "ventilator"
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width

                munit3_pic.Image = mventilator.Image
                hsb_unit3_w.Enabled = True
                ' The fan slider is symmetric around zero: -200..200 gives -20.0..20.0 mB, and the
                ' default 5 gives 0.5 mB.
                hsb_unit3_w.Minimum = -200
                hsb_unit3_w.Maximum = 200
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 10
                hsb_unit3_w.Value = 5
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " mB"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                munit3_pic.Width = 32
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False
            ' Heat-pump mode shows the COP label and the kW frame and uses a 64-wide picture. The
            ' slider is undocked and 40 wide, with range 50..300 (5.0..30.0 °C), and its value
            ' goes to obj_munit3a.temp instead of obj_munit3b.waarde.
            Case 5
                obj_munit3b.status = "warmtepomp"

                Lbl_mUNIT_3_WAARDE.Left = 1
                Lbl_mUNIT_3_W_cop.Visible = True




                fra_unit3_kw.Visible = True

                hsb_unit3_w_cop.Visible = True
                munit3_pic.Image = warmtepomp.Image
                munit3_pic.Width = 64
                ' The picture is centred after its width is set to 64, so the offset uses the new
                ' width.
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                With hsb_unit3_w
                    .Enabled = True
                    .Visible = True
                    .SmallChange = 1
                    .LargeChange = 10
                    .Dock = DockStyle.None
                    .Width = 40
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With


                obj_munit3a.temp = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3a.temp & " 'C"

            ' Empty mode clears waarde and the label and disables the slider at value 0, so a
            ' later scroll on unit 3 cannot occur in this mode.
            Case 6 'leeg
                obj_munit3b.status = "leeg"
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mleeg.Image
                obj_munit3b.waarde = 0


                Lbl_mUNIT_3_WAARDE.Text = ""
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                munit3_pic.Width = 32
                hsb_unit3_w_cop.Visible = False

                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False
                With hsb_unit3_w
                    .Minimum = 0
                    .Maximum = 100
                    .Value = 0
                    .Enabled = False
                    .Dock = DockStyle.Bottom
                End With

        End Select
    End Sub

    ''' <summary>
    ''' Every scroll writes the scaled value to both obj_munit3a.temp and obj_munit3b.waarde,
    ''' whatever the mode. Only the label unit depends on the selected index, and index 6 leaves the
    ''' label unchanged.
    ''' </summary>
    Private Sub hsb_unit3_w_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit3_w.Scroll
        obj_munit3a.temp = hsb_unit3_w.Value / 10
        obj_munit3b.waarde = hsb_unit3_w.Value / 10

        Select Case Cbo_unit3.SelectedIndex
            Case 0, 1, 5
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " 'C"
            Case 2, 3
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " g/kg"
            Case 4
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " mB"
        End Select
    End Sub

    ''' <summary>
    ''' The COP is stored on every scroll, but the label is refreshed only while unit 3 is in
    ''' heat-pump mode (index 5).
    ''' </summary>
    Private Sub hsb_unit3_w_cop_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit3_w_cop.Scroll
        obj_munit3b.cop = hsb_unit3_w_cop.Value / 10

        Select Case Cbo_unit3.SelectedIndex
            Case 5
                Lbl_mUNIT_3_W_cop.Text = "cop=" & hsb_unit3_w_cop.Value / 10


        End Select

    End Sub


    ''' <summary>
    ''' Same pattern for unit 4: COP in tenths stored on obj_munit4b, with the label refreshed only
    ''' in heat-pump mode.
    ''' </summary>
    Private Sub hsb_unit4_w_cop_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit4_w_cop.Scroll
        obj_munit4b.cop = hsb_unit4_w_cop.Value / 10

        Select Case Cbo_unit4.SelectedIndex
            Case 5
                Lbl_mUNIT_4_W_cop.Text = "cop=" & hsb_unit4_w_cop.Value / 10


        End Select
    End Sub

    ''' <summary>
    ''' Same pattern for unit 5: COP in tenths stored on obj_munit5b, with the label refreshed only
    ''' in heat-pump mode.
    ''' </summary>
    Private Sub hsb_unit5_w_cop_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit5_w_cop.Scroll
        obj_munit5b.cop = hsb_unit5_w_cop.Value / 10

        Select Case Cbo_unit5.SelectedIndex
            Case 5
                Lbl_mUNIT_5_W_cop.Text = "cop=" & hsb_unit5_w_cop.Value / 10


        End Select
    End Sub


End Class
