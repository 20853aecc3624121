' Recomputes, on each Timer1 tick, the state of every numbered air point (temperature, relative
' and absolute humidity, enthalpy, pressure) and writes the results to labels. Cbo_wtw_k picks one
' of nine recovery arrangements. Each branch mixes outside and recirculated air with the qm_buit,
' qm_rec and qm_toev weights, then applies either a percentage exchanger efficiency or a heat-pump
' power balance, and pulls any point whose relative humidity passes 1 back onto saturation. For
' indices 0 to 5, units 3, 4 and 5 are then processed in series starting from 2b, each fed by the
' outlet of the one before. All states live in shared obj_* objects that keep their values between
' ticks, so most branches read 7b as the previous tick left it and feed each result into the next
' calculation.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole chain in a fixed order. First comes the one-time setup call. Next, the branch
    ''' on Cbo_wtw_k fills points 1a to 8. Then units 3, 4 and 5 are processed for indices 0 to 5,
    ''' 7b is copied into 8 unless index 8 is chosen, and finally the labels and arrow pictures are
    ''' refreshed. The order matters because each stage reads fields that earlier stages, or the
    ''' previous tick, left in the shared objects.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' In a single-line If, every colon-separated statement after Then belongs to the
        ' condition. sturing_kleppen therefore runs only while flag_start is 0, which in practice
        ' is the first tick, and the flag is raised in the same step. Resetting flag_start to 0
        ' anywhere would make the next tick run it again.
        If flag_start = 0 Then sturing_kleppen() : flag_start = 1

        '======optimaleren y verhouding unit1a-unit7b
        Select Case Cbo_wtw_k.SelectedIndex

            ' Indices 0 to 3 share one model: mix the air, shift temperature by wtw_rendement
            ' percent, take humidity from the mix, and correct any saturated point by stepping it
            ' down the saturation line. Only indices 2 and 3 add v_terug to the supply moisture,
            ' and only the display block at the end differs per index.
            Case 0, 1, 2, 3     '---------------------------------------
                '---temperatuur unit1a-------
                '   buit en toevoer lucht mengen
                '   punt 1 is een mengpunt van buiten en toevoer met twintercolie,kruisstroom,wtw
                obj_munit1a.temp = ((qm_buit * obj_buiten.temp) + (qm_rec * obj_munit7b.temp)) / (qm_toev)
                ' delta_t is used only in the test just below. A zero means the exhaust and the
                ' mixed supply have the same temperature, so there is nothing to transfer.
                delta_t = obj_munit6a.temp - obj_munit1a.temp

                ' With no temperature difference or a zero efficiency, the exchanger passes both
                ' streams unchanged: 2b takes 1a's temperature and 7a takes 6a's. The VB Or
                ' evaluates both operands, which is harmless here.
                If delta_t = 0 Or wtw_rendement = 0 Then
                    ' Only the temperatures are set in this branch; 2b's humidity and enthalpy are
                    ' computed further down from this temperature.
                    obj_munit2b.temp = obj_munit1a.temp
                    obj_munit7a.temp = obj_munit6a.temp
                Else
                    ' Moves the supply temperature toward the exhaust by wtw_rendement percent of
                    ' the gap. Example: 1a 8 °C, 6a 21 °C, efficiency 70 gives (13 × 0.7) + 8 =
                    ' 17.1 °C.
                    obj_munit2b.temp = (((obj_munit6a.temp - obj_munit1a.temp) * (wtw_rendement / 100)) + obj_munit1a.temp)
                    ' Takes the same amount off the exhaust, so 6a − 7a always equals 2b − 1a in
                    ' this step. With the numbers above, 7a = 21 − 9.1 = 11.9 °C.
                    obj_munit7a.temp = (obj_munit6a.temp - ((obj_munit6a.temp - obj_munit1a.temp) * (wtw_rendement / 100)))
                End If

                '---berekening unit6a------
                With obj_munit6a
                    ' Before berekening, 6a's abs_vocht and ntb are cleared while temp and
                    ' rel_vocht are kept, so the call works from temperature and relative
                    ' humidity. The pressure is copied from the outside point, so every point in
                    ' this branch shares one pressure.
                    .abs_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Stores the dp value available right after 6a's berekening call as 6a's
                    ' dauwpunt. That stored value later seeds the saturated start point of 7b when
                    ' 7b is oversaturated.
                    obj_munit6a.dauwpunt = dp
                End With

                '---berekening unit7b------
                With obj_munit7b
                    ' The exhaust outlet takes the exchanger temperature from 7a and keeps 6a's
                    ' absolute humidity. Clearing rel_vocht lets berekening produce the new
                    ' relative humidity and enthalpy at the lower temperature, which is a
                    ' sensible-only change.
                    .temp = obj_munit7a.temp : .rel_vocht = 0 : .ntb = 0 : .abs_vocht = obj_munit6a.abs_vocht
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--controleren of 7b niet oversatureerd is-----
                With obj_munit7b
                    ' Saturation clamp, repeated throughout this handler. If the computed relative
                    ' humidity is above 1, rel_vocht is forced to 1 and abs_vocht is cleared
                    ' before recomputing. The point then stays at the same temperature but sits on
                    ' the saturation line, so its absolute humidity drops to what that temperature
                    ' can hold.
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                ' vochtgehaltes eerst berekenen met rvbuiten en rvretourlucht vóór vochtvrijehuishouding obv enthalpie 7b X bepaalde abs_vocht en vochtetoevoer
                '--berekening van absolute vocht in unit7b's------------------------------------
                With obj_munit1a

                    '--berekening van absolute vocht X mindere enthalpie obj_munit7b.enthalpie---
                    .abs_vocht = (((qm_buit * obj_buiten.abs_vocht) + (qm_rec * obj_munit7b.abs_vocht)) / (qm_toev))
                    ' The absolute humidity on the line above mixes with the same weights as the
                    ' temperature. Unlike the temperature mix, it uses 7b's abs_vocht as just
                    ' recomputed this tick. rel_vocht and ntb are then cleared so berekening
                    ' derives them from 1a's temperature and the mixed humidity.
                    .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--controleren of 1a niet oversatureerd is----
                With obj_munit1a
                    ' Clamps the mixed point onto saturation when mixing cold outside air with
                    ' warm, humid return air yields more moisture than 1a's temperature can hold.
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If

                    ' Keeps the dp value produced by 1a's final berekening call. If 2b turns out
                    ' oversaturated, this stored value is where 2b's saturated search starts.
                    obj_munit1a.dauwpunt = dp
                End With

                'net buiten munit2b afh vocht bij twincoil of case warmtewiel
                If Cbo_wtw_k.SelectedIndex = 2 Or Cbo_wtw_k.SelectedIndex = 3 Then
                    ' Indices 2 and 3 add v_terug to the supply moisture, so the supply picks up
                    ' humidity across the exchanger. Indices 0 and 1 pass 1a's moisture through
                    ' unchanged, which makes their humidity profit zero unless saturation later
                    ' alters 2b.
                    obj_munit2b.abs_vocht = obj_munit1a.abs_vocht + v_terug
                Else
                    obj_munit2b.abs_vocht = obj_munit1a.abs_vocht
                End If

                ' 2b keeps the exchanger temperature from above. Its relative humidity and
                ' enthalpy come from that temperature, the moisture just set and the outside
                ' pressure.
                With obj_munit2b
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With


                ' The test is >=, so a relative humidity of exactly 1 also takes the saturation
                ' path. In that path 2b is placed on the saturation line and lowered step by step
                ' until the enthalpy balance between the two streams closes.
                If obj_munit2b.rel_vocht >= 1 Then
                    '---berekening dauwpunt unit2b----

                    With obj_dauwpunt
                        ' obj_dauwpunt is a scratch point. Its temperature is set to 1a's stored
                        ' dauwpunt with rel_vocht 1, giving a saturated state at that temperature,
                        ' which 2b then copies.
                        .temp = obj_munit1a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit2b
                        ' Restarts 2b at the saturated state found above, with abs_vocht cleared
                        ' so berekening derives it from the saturated condition.
                        .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' over = (h7b − h6a) − (h1a − h2b), the enthalpy change of the exhaust minus
                    ' that of the supply. Lowering 2b along saturation lowers h2b, which lowers
                    ' over. Example: h7b 30, h6a 45, h1a 20, h2b 36 gives −15 − (−16) = 1.0, so
                    ' the loop runs.
                    over = obj_munit7b.enthalpie - obj_munit6a.enthalpie - (obj_munit1a.enthalpie - obj_munit2b.enthalpie)

                    ' tel caps the search at 200 steps of 0.1 K, so 2b can drop by at most 20 K.
                    ' If over is already below 0.1, the loop body never runs.
                    tel = 200
                    ' The exit test is checked before each pass. The loop stops once over falls
                    ' below 0.1 or the 200 steps are used up, whichever comes first.
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1


                        '--oversaturatie in 2b plots controleren-----
                        With obj_munit2b
                            ' Each step lowers 2b by 0.1 K and recomputes it as saturated, with
                            ' rel_vocht 1 and abs_vocht cleared, so its moisture and enthalpy
                            ' follow the saturation line downward.
                            .temp = .temp - 0.1 : .abs_vocht = 0
                            .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Re-evaluates the balance with the new h2b. Without this the loop would
                        ' only stop on the step count.
                        over = obj_munit7b.enthalpie - obj_munit6a.enthalpie - (obj_munit1a.enthalpie - obj_munit2b.enthalpie)
                    Loop
                End If


                ' Mirror of the 2b correction, applied to the exhaust outlet. It uses >=, so a
                ' point the earlier clamp left at exactly 1 also enters. This block runs after the
                ' 2b search, so it sees the final h2b.
                If obj_munit7b.rel_vocht >= 1 Then
                    '--bij een oversaturatie in 7b een lagere temperatuur berekenen----------------
                    '--dauwpunt berekenen---
                    With obj_dauwpunt
                        ' Seeds the saturated start from 6a's stored dauwpunt, the value kept
                        ' right after 6a's berekening call.
                        .temp = obj_munit6a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit7b
                        ' Puts 7b at that saturated state before the downward search.
                        .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '-----temperatuur 7b verlagen tot dat de ontalpie=munit2b.entalpie----
                    over = obj_munit2b.enthalpie - obj_munit1a.enthalpie - (obj_munit6a.enthalpie - obj_munit7b.enthalpie)
                    ' Here over = (h2b − h1a) − (h6a − h7b), the supply gain minus the exhaust
                    ' loss. Lowering 7b lowers h7b, which widens h6a − h7b and shrinks over. The
                    ' 200-step cap again limits the drop to 20 K.
                    tel = 200

                    ' Same exit rule as the 2b search: stop when over < 0.1 or after 200 passes.
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 7b plots controleren-----
                        With obj_munit7b
                            ' Steps 7b down 0.1 K along the saturation line, recomputing its
                            ' moisture and enthalpy.
                            .temp = .temp - 0.1 : .abs_vocht = 0
                            .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Recomputes the balance after each step so the loop can end as soon as it
                        ' closes.
                        over = obj_munit2b.enthalpie - obj_munit1a.enthalpie - (obj_munit6a.enthalpie - obj_munit7b.enthalpie)
                    Loop

                End If

                ' Shows the exchanger picture for the chosen index, hides the others, and writes
                ' the ratio and power labels from the final 1a, 2b and 6a states.
                Select Case Cbo_wtw_k.SelectedIndex
                    Case 0 ' ----------------------twincoil--------
                        ' Exactly one of the five picture controls ends up visible. warmtepomp is
                        ' not touched in indices 0 to 3.
                        kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : kantherm.Visible = False : warmtepomp_3.Visible = False : evmelor.Visible = False
                        twincoil.Visible = True
                        ' Temperature profit is (2b − 1a) / (6a − 1a). When no saturation
                        ' correction moved 2b, this equals wtw_rendement / 100. Example: (17.1 −
                        ' 8) / (21 − 8) = 0.7.
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        ' Humidity profit uses the same form with absolute humidity. For index 0,
                        ' 2b's moisture was set equal to 1a's, so the numerator is zero unless the
                        ' saturation search changed 2b.
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        ' Enthalpy profit uses the enthalpy difference over the same span. After a
                        ' saturation correction it can differ from the temperature ratio.
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)

                        ' The heat gain uses qm_toev_m3, not qm_toev, times 1.2 × 1 and the supply
                        ' temperature rise. Example: qm_toev_m3 2 and a rise of 9.1 K give 2 × 1.2
                        ' × 9.1 = 21.84, shown as 21.8 kW.
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round(qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' For the twin-coil and cross-flow types, the total and latent labels are
                        ' blanked so that values left by another type do not remain on screen.
                        warmtewinst_totaal.Text = ""
                        warmtewinst_latent.Text = ""

                    ' Index 1 computes exactly as index 0; only the visible picture differs.
                    Case 1 '-----------------kruisstroomwisselaar---
                        twincoil.Visible = False : warmtewiel.Visible = False : kantherm.Visible = False : warmtepomp_3.Visible = False : evmelor.Visible = False
                        kruisstroomwisselaar.Visible = True
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round(qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        warmtewinst_totaal.Text = ""
                        warmtewinst_latent.Text = ""

                    ' Index 2 also shows total and latent heat, since only indices 2 and 3 add
                    ' moisture across the exchanger.
                    Case 2 '-----------------warmtewiel------------
                        twincoil.Visible = False : kruisstroomwisselaar.Visible = False : kantherm.Visible = False : warmtepomp_3.Visible = False : evmelor.Visible = False
                        warmtewiel.Visible = True
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round(qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' Total heat uses the enthalpy rise in place of the temperature rise.
                        ' Example: qm_toev_m3 2, h1a 20, h2b 35 gives 2 × 1.2 × 15 = 36 kW.
                        warmtewinst_totaal.Text = "Heat Total               :" & Math.Round((qm_toev_m3 * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie)), 1) & " kW"
                        ' Latent heat is the total minus the sensible gain, computed with the same
                        ' factors. With the examples above: 36 − 21.84 = 14.16, shown as 14.2.
                        warmtewinst_latent.Text = "Heat Latent             :" & Math.Round((qm_toev_m3 * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie)) - (qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp)), 1)

                    ' Index 3 computes and displays exactly as index 2; only the picture differs.
                    Case 3 '------------------kanthermal-------------
                        twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp_3.Visible = False : evmelor.Visible = False
                        kantherm.Visible = True
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round(qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        warmtewinst_totaal.Text = "Heat Total               :" & Math.Round((qm_toev_m3 * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie)), 1) & " kW"
                        warmtewinst_latent.Text = "Heat Latent             :" & Math.Round((qm_toev_m3 * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie)) - (qm_toev_m3 * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp)), 1)
                End Select


            ' Index 4 replaces the exchanger with a heat pump that draws from the exhaust and
            ' heats the supply. The ratio labels are cleared because their efficiency formulas do
            ' not apply here.
            Case 4 '------warmtepomp= tussen unit1 en 7 en de eerste
                twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp.Visible = False : kantherm.Visible = False : evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""
                ' Same outside/return mix as in indices 0 to 3. It reads the previous tick's 7b
                ' temperature, because 7b is only recomputed further down in this branch.
                obj_munit1a.temp = ((qm_buit * obj_buiten.temp) + (qm_rec * obj_munit7b.temp)) / (qm_toev)
                delta_t = obj_munit6a.temp - obj_munit1a.temp


                '--warmtepomp berekening------
                With obj_wtw_a
                    ' obj_wtw_a takes its temperature from its own waarde and its moisture from
                    ' 6a. After berekening it describes the exhaust air leaving the cold side. In
                    ' a single-line If, each statement after Then is conditional, so the clamp on
                    ' the following line runs only when rel_vocht exceeds 1.
                    .abs_vocht = obj_munit6a.abs_vocht : .temp = obj_wtw_a.waarde : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--verdamper and condensor berekenen-----------
                If obj_munit6a.temp > obj_munit7b.temp Then
                    ' Cold-side power is qm_toev times the enthalpy drop from 6a to wtw_a, so it
                    ' is negative when heat is drawn out. The line below takes e_kw = |a / cop|
                    ' and the hot-side power |a / cop + a|. Example: qm_toev 1.0, h6a 45, h_wtw_a
                    ' 35 gives a = −10; with cop 4, e_kw = 2.5 and wtw_b.kw = 12.5.
                    obj_wtw_a.kw = qm_toev * (obj_wtw_a.enthalpie - obj_munit6a.enthalpie)

                    'Bereken van het vermogen---------
                    obj_wtw_b.kw = Math.Abs((obj_wtw_a.kw / obj_wtw_b.cop) + obj_wtw_a.kw) : obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)

                    ' Only E_Input is rounded and given a unit. The evaporator and condenser
                    ' labels on the next lines receive the raw numbers.
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_evaporator.Text = obj_wtw_a.kw
                    lbl_condensor.Text = obj_wtw_b.kw

                Else
                    ' When 6a is not warmer than 7b, all three powers are zeroed and 7b takes 6a's
                    ' temperature below. 7b here still holds the previous tick's value.
                    obj_wtw_a.kw = 0 : obj_wtw_b.kw = 0 : obj_wtw_b.e_kw = 0
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_evaporator.Text = obj_wtw_a.kw
                    lbl_condensor.Text = obj_wtw_b.kw

                End If

                With obj_munit7b
                    ' The exhaust outlet keeps 6a's moisture. Only the temperature changes, unless
                    ' the clamp below pulls the point onto saturation.
                    .abs_vocht = obj_munit6a.abs_vocht
                    ' Repeats the earlier temperature test before 7b is overwritten, so the power
                    ' branch and this temperature choice always agree.
                    If obj_munit6a.temp > obj_munit7b.temp Then
                        ' When the pump runs, the exhaust leaves at the cold-side temperature
                        ' wtw_a.temp. Otherwise it passes through at 6a's temperature.
                        .temp = obj_wtw_a.temp

                    Else
                        .temp = obj_munit6a.temp

                    End If
                    ' Clears rel_vocht and ntb so berekening derives them from the chosen
                    ' temperature and 6a's moisture.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk

                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With


                'berekening unit1a
                With obj_munit1a

                    ' Mixes the moisture with this tick's 7b humidity. The temperature mix above
                    ' used last tick's 7b temperature.
                    .abs_vocht = ((qm_buit * obj_buiten.abs_vocht) + (qm_rec * obj_munit7b.abs_vocht)) / (qm_toev) : .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                '--berekening dauwpunt unit2b----
                With obj_munit2b
                    ' The supply rises by the hot-side power divided by qm_toev, with no further
                    ' factor, and keeps 1a's moisture. Example: 1a 8 °C, wtw_b.kw 12.5, qm_toev
                    ' 1.0 gives 20.5 °C.
                    .temp = obj_munit1a.temp + ((obj_wtw_b.kw / qm_toev)) : .abs_vocht = obj_munit1a.abs_vocht
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

            ' Index 5 chains an exchanger between 6b and 1a (producing 2a and 7a) with a heat pump
            ' that cools 7a into 7b and heats 2a into 2b. Points 1b and 6b mirror 1a and 6a.
            Case 5 '--------------warmtepomp=tussen unit6a en unit2b en 1a--------------------
                twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp.Visible = False : kantherm.Visible = False : evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                '---temperatuur unit1a-------
                '   buit en toevoer lucht mengen
                '   punt 1 is een mengpunt van buiten en toevoer met twintercolie,kruisstroom,wtw
                obj_munit1a.temp = ((qm_buit * obj_buiten.temp) + (qm_rec * obj_munit7b.temp)) / (qm_toev)
                delta_t = obj_munit6a.temp - obj_munit1a.temp
                ' 1b and 6b start as copies of the mixed supply and exhaust temperatures. 1b gets
                ' only its temperature here; its other fields keep earlier values.
                obj_munit1b.temp = obj_munit1a.temp
                obj_munit6b.temp = obj_munit6a.temp
                With obj_munit1a
                    ' 1a's moisture is taken from itself, so it keeps the abs_vocht left by this
                    ' branch's later mix on the previous tick. Only rel_vocht, ntb and enthalpy
                    ' are refreshed at the new temperature.
                    .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If

                    ' Stores the dp value after 1a's final berekening call. It is used below if 2a
                    ' becomes oversaturated.
                    obj_munit1a.dauwpunt = dp
                End With

                With obj_munit6b
                    ' 6b carries 6a's moisture at 6b's copied temperature, then is clamped.
                    .abs_vocht = obj_munit6a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If

                    ' 6b's stored dauwpunt seeds 7a's saturated start if 7a becomes oversaturated.
                    obj_munit6b.dauwpunt = dp
                End With

                ' Same no-transfer rule as indices 0 to 3, applied between 6b and 1a and producing
                ' 2a and 7a.
                If delta_t = 0 Or wtw_rendement = 0 Then
                    obj_munit2a.temp = obj_munit1a.temp
                    obj_munit7a.temp = obj_munit6b.temp

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' In this branch only 2a's state is computed; 7a gets its moisture and
                        ' enthalpy in the shared step after the If.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Example: 6b 21 °C, 1a 8 °C, efficiency 60 gives 2a = 8 + 13 × 0.6 = 15.8 °C,
                    ' and 7a = 21 − 7.8 = 13.2 °C on the next line.
                    obj_munit2a.temp = (((obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)) + obj_munit1a.temp)
                    obj_munit7a.temp = (obj_munit6b.temp - ((obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)))

                    '--berekening dauwpunt unit7a-----------------------
                    With obj_munit7a
                        ' 7a keeps 6b's moisture at the lowered temperature. Its relative humidity
                        ' decides the saturation search below.
                        .abs_vocht = obj_munit6b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' 2a keeps 1a's moisture at the raised temperature.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--controleren of 2a niet oversatureerd-----
                    If obj_munit2a.rel_vocht >= 1 Then
                        '---1a berekening dauwpunt-----------------
                        With obj_dauwpunt
                            ' If 2a came out saturated, obj_dauwpunt is set saturated at 1a's
                            ' stored dauwpunt, and 2a restarts from there on the saturation line.
                            .temp = obj_munit1a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' ----7a berekening dauwpunt toe in sat lijn aangeven--------
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' Balance between the two sides: (h7a − h6b) − (h1a − h2a). Unlike indices 0
                    ' to 3, this search sits outside the saturation test, so it runs whenever over
                    ' is 0.1 or more, recomputing 2a as saturated on each step.
                    over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    ' At most 200 steps of 0.1 K, so 2a can drop by at most 20 K.
                    tel = 200

                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 2a plots controleren-----
                        With obj_munit2a
                            ' Lowers 2a by 0.1 K and recomputes it on the saturation line, with
                            ' rel_vocht 1 and abs_vocht cleared.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Re-evaluates the balance with the new h2a.
                        over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    Loop

                    ' If 7a is saturated, it is moved onto saturation at 6b's stored dauwpunt and
                    ' searched downward the same way.
                    If obj_munit7a.rel_vocht >= 1 Then
                        '---6b berekening dauwpunt-----------------
                        With obj_dauwpunt
                            ' obj_dauwpunt becomes the saturated state at 6b's dauwpunt.
                            .temp = obj_munit6b.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' ----7a berekening dauwpunt toe in sat lijn aangeven--------
                        With obj_munit7a
                            ' 7a restarts at that saturated state.
                            .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        '--oversaturatie in 7a plots controleren-----
                        over = obj_munit2a.enthalpie - obj_munit1a.enthalpie - (obj_munit6b.enthalpie - obj_munit7a.enthalpie)
                        ' The balance is mirrored as (h2a − h1a) − (h6b − h7a), so lowering 7a
                        ' shrinks it. The same 200-step cap applies.
                        tel = 200


                        ' Stops once over falls below 0.1 or after 200 passes.
                        Do Until tel = 0 Or over < 0.1
                            tel = tel - 1
                            '--oversaturatie in 7a plots controleren-----
                            With obj_munit7a
                                ' One 0.1 K step down the saturation line for 7a.
                                .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With

                            ' Recomputes the balance after each 7a step.
                            over = obj_munit2a.enthalpie - obj_munit1a.enthalpie - (obj_munit6b.enthalpie - obj_munit7a.enthalpie)
                        Loop

                    End If

                End If
                '----------------------------------------------------------------------------------------------------------

                '--berekening unit7a------
                With obj_munit7a
                    ' Recomputes 7a from its final temperature with 6b's moisture. In the
                    ' no-transfer branch this is where 7a first gets its humidity. After a
                    ' saturated search, the moisture is reset to 6b's and then clamped again.
                    .abs_vocht = obj_munit6b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--berekening unit8 (warmtepaal)-------------------------------------
                With obj_wtw_a
                    ' The cold-side point takes its temperature from wtw_a.waarde and its moisture
                    ' from 7a, then is clamped like every other point.
                    .abs_vocht = obj_munit7a.abs_vocht : .temp = obj_wtw_a.waarde : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                'controleer dat 7b koude niet < dan de temp van winning van wp's
                If obj_munit7b.temp > obj_wtw_a.waarde Then obj_munit7b.temp = obj_wtw_a.waarde

                '--verdamper and condensor berekenen-----------
                If obj_munit7a.temp > obj_munit7b.temp Then

                    ' A single-line If above caps the previous tick's 7b temperature at
                    ' wtw_a.waarde, and the pump runs only when 7a is warmer than that. Cold-side
                    ' power is qm_toev × (h_wtw_a − h7a), negative when heat is drawn. The line
                    ' below derives e_kw and wtw_b.kw from it with cop, as in index 4.
                    obj_wtw_a.kw = qm_toev * (obj_wtw_a.enthalpie - obj_munit7a.enthalpie)

                    'Bereken van het vermogen---------
                    obj_wtw_b.kw = Math.Abs((obj_wtw_a.kw / obj_wtw_b.cop) + obj_wtw_a.kw) : obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)

                    ' In index 5, the two power labels are named after 7b and 2b. Each is rounded
                    ' to one decimal with a "kW" suffix.
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & "kW"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & "kW"
                Else
                    ' With no temperature lift available, all three powers are zeroed and shown as
                    ' 0.
                    obj_wtw_a.kw = 0 : obj_wtw_b.kw = 0 : obj_wtw_b.e_kw = 0
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & "kW"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & "kW"
                End If

                '--berekening unit7b------------
                With obj_munit7b
                    ' The exhaust outlet keeps 7a's moisture; only its temperature changes here.
                    .abs_vocht = obj_munit7a.abs_vocht

                    ' Uses the same comparison as the power test, so 7b is set to the cold-side
                    ' temperature exactly when power was computed.
                    If obj_munit7a.temp > obj_munit7b.temp Then
                        .temp = obj_wtw_a.temp
                    Else
                        .temp = obj_munit7a.temp
                    End If

                    ' Clears rel_vocht and ntb so berekening derives them for the new 7b
                    ' temperature.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                'berekening unit1a
                With obj_munit1a
                    ' Refreshes 1a's moisture from this tick's 7b. The value kept here is what the
                    ' start of this branch reuses on the next tick.
                    .abs_vocht = ((qm_buit * obj_buiten.abs_vocht) + (qm_rec * obj_munit7b.abs_vocht)) / (qm_toev) : .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--berekening dauwpunt unit2b----
                With obj_munit2b
                    ' 2b is 2a plus the hot-side power over qm_toev, with 2a's moisture. Example:
                    ' 2a 15.8 °C, wtw_b.kw 12.5, qm_toev 1.0 gives 28.3 °C.
                    .temp = obj_munit2a.temp + ((obj_wtw_b.kw / qm_toev)) : .abs_vocht = obj_munit2a.abs_vocht
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

            ' Index 6: the exchanger between 6b and 1a gives 2a and 7a. 2b is then held at or
            ' below wtw_a.waarde, unit 3 runs on 2b inside this branch, 6b follows 3b, and the
            ' heat pump moves 2a's enthalpy drop into 7b. The later unit 3 to 5 blocks skip this
            ' index.
            Case 6 '-------------warmtepomp in buitenlucht 1,2a,2b tem4a,5a,5b--------------
                twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp.Visible = False : kantherm.Visible = False : evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                '---berekening 1a-------
                obj_munit1a.temp = ((qm_buit * obj_buiten.temp) + (qm_rec * obj_munit7b.temp)) / (qm_toev)

                With obj_munit1a
                    ' The moisture mix uses the previous tick's 7b moisture. Both 1a temperature
                    ' and 1a moisture therefore reflect last tick's exhaust outlet.
                    .abs_vocht = ((qm_buit * obj_buiten.abs_vocht) + (qm_rec * obj_munit7b.abs_vocht)) / (qm_toev) : .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Stores the dp value after 1a's final berekening call for a possible 2a
                    ' saturation correction.
                    obj_munit1a.dauwpunt = dp
                End With

                ' 6b is only recomputed later in this branch, from 3b, so this difference uses the
                ' 6b left by the previous tick.
                delta_t = obj_munit6b.temp - obj_munit1a.temp

                ' Zero difference or zero efficiency means no exchange: 2a equals 1a and 7a equals
                ' 6b.
                If delta_t = 0 Or wtw_rendement = 0 Then
                    obj_munit2a.temp = obj_munit1a.temp
                    obj_munit7a.temp = obj_munit6b.temp

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Shifts 2a toward 6b by wtw_rendement percent; the next line removes the same
                    ' amount from 7a.
                    obj_munit2a.temp = (((obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)) + obj_munit1a.temp)
                    obj_munit7a.temp = (obj_munit6b.temp - ((obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)))

                    '--berekening dauwpunt unit7a-----------------------
                    With obj_munit7a
                        ' Gives 7a 6b's moisture at its new temperature. 7a is recomputed again
                        ' with 6b's updated moisture after unit 3.
                        .abs_vocht = obj_munit6b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' 2a keeps 1a's moisture at the raised temperature.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--controleren of 2a niet oversatureerd-----
                    If obj_munit2a.rel_vocht >= 1 Then
                        '---1a berekening dauwpunt-----------------
                        With obj_dauwpunt
                            ' If 2a is saturated, it restarts on the saturation line at 1a's
                            ' stored dauwpunt.
                            .temp = obj_munit1a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' ----7a berekening dauwpunt toe in sat lijn aangeven--------
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' Enthalpy balance (h7a − h6b) − (h1a − h2a). As in index 5, the search runs
                    ' whenever over is 0.1 or more, not only after saturation.
                    over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    ' Caps the search at 200 steps, a drop of at most 20 K.
                    tel = 200

                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 2a plots controleren-----
                        With obj_munit2a
                            ' One 0.1 K step down the saturation line for 2a.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Recomputes the balance with the lowered 2a.
                        over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    Loop
                End If

                '---warmtepaal median---------------------------
                With obj_munit2b
                    ' 2b carries 2a's moisture.
                    .abs_vocht = obj_munit2a.abs_vocht

                    ' Compares the previous tick's 2b temperature with wtw_a.waarde. At or above
                    ' it, 2b is set to waarde; below it, 2b takes 2a's temperature. This either
                    ' caps 2b at waarde or lets it follow 2a.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then
                        .temp = obj_wtw_a.waarde
                    Else
                        .temp = obj_munit2a.temp
                    End If

                    ' This clamp uses >=, so exactly 1 also triggers the recompute on saturation.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    'controleren of tegroote waarde rh niet boven 1 is
                    If .rel_vocht >= 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--verhitten c/a-------------------------------------------------------
                Select Case Cbo_unit3.SelectedIndex
                    ' Unit 3 modes 0 and 1 raise 2b's temperature by waarde and keep its moisture.
                    ' Example: 2b 10 °C and waarde 5 give 3b 15 °C at 2b's absolute humidity.
                    Case 0, 1
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            .temp = obj_munit2b.temp + obj_munit3b.waarde

                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 2 keeps the temperature and adds waarde to the absolute humidity, for
                    ' example 6 g/kg + 2 gives 8 g/kg, then clamps to saturation.
                    Case 2 '-----------------------absolute tgv 3b--------------------------------
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde

                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End With

                    ' Mode 3 first notes 2b's dew point and adds waarde to the moisture. If that
                    ' is positive and 2b is unsaturated, it solves the temperature that holds 2b's
                    ' enthalpy at the new moisture, floored at 0 °C. It then clamps, and lifts 3b
                    ' onto saturation at the dew point if 3b ends up colder than it.
                    Case 3
                        '----------------------------------klimaatbeheersing-----------------------------------------------------

                        'dauwpunt in unit2b
                        With obj_munit2b
                            ' Recomputes 2b with rel_vocht cleared and stores the resulting dp
                            ' both as 2b's dauwpunt and, on the next line, as the floor for 3b.
                            .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                        End With

                        ' dauwpunt_aanvoerlucht is the lower bound for 3b's temperature at the end
                        ' of this mode.
                        dauwpunt_aanvoerlucht = dp

                        '-------------------------------------------------------------luchtverhitter-------------

                        'absolute tgv 3b______
                        With obj_munit3b
                            ' Starts 3b at 2b's temperature with waarde added to the moisture,
                            ' then recomputes it.
                            .temp = obj_munit2b.temp : .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        '________________rv 3b is 0 en t3b is t2b_________ luchtverhitter kubus en al ontvochtigt___________

                        'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                        If obj_munit3b.temp > 0 Then
                            ' Only for positive waarde and unsaturated 2b: t = (h2b − x × 2500.6)
                            ' / (1.006 + x × 1.864), with x = abs_vocht / 1000, inverting h =
                            ' 1.006·t + x·(2500.6 + 1.864·t) at constant enthalpy. Example: h2b
                            ' 40, abs_vocht 10 gives (40 − 25.006) / 1.02464 ≈ 14.6 °C.
                            If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                                'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                                unit_3_nieuw_temp = ((obj_munit2b.enthalpie - (obj_munit3b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit3b.abs_vocht / 1000) * 1.864)))

                                ' Negative solutions are replaced by 0 °C, so 3b never goes below
                                ' 0 in this step.
                                If unit_3_nieuw_temp > 0 Then : obj_munit3b.temp = unit_3_nieuw_temp : Else : obj_munit3b.temp = 0 : End If

                                ' Recomputes 3b at the solved temperature with the raised
                                ' moisture.
                                obj_munit3b.ntb = 0 : obj_munit3b.rel_vocht = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                            Else
                                ' Otherwise 3b only resets its temperature to 2b's. The moisture
                                ' and enthalpy from the first 3b computation stay as they were.
                                obj_munit3b.temp = obj_munit2b.temp
                            End If
                        End If

                        '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                        If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                        '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                        If obj_munit3b.temp < dauwpunt_aanvoerlucht Then
                            'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                            obj_munit3b.temp = dauwpunt_aanvoerlucht : obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End If

                    ' Mode 4 copies 2b's full state into 3b, then adds waarde to the pressure
                    ' rather than to the temperature or moisture. It recomputes with rel_vocht
                    ' cleared and clamps.
                    Case 4
                        '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------

                        'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                        '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                        'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                        With obj_munit3b
                            ' The copied rel_vocht is overwritten with 0 on the next line before
                            ' berekening, so only the temperature, moisture and new pressure drive
                            ' the result.
                            .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie
                            .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                            'controleren op oversaturatie----
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 5 treats 3a as the cold side of a second heat pump and 3b as its hot
                    ' side, both working on the air after 2b.
                    Case 5

                        'verhitten combi oliekachel
                        With obj_munit3a
                            ' 3a's temperature is not assigned here, so the value it already holds
                            ' is used, with 2b's moisture. Its clamp threshold is 0.99, not 1.
                            .abs_vocht = obj_munit2b.abs_vocht : .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op oversaturatie in unit3a_____ en aan unit3a = 3b_____
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' The pump works only when 2b is warmer than 3a. Otherwise all three
                        ' powers are zero.
                        If obj_munit2b.temp > obj_munit3a.temp Then
                            ' Cold-side power = qm_toev × (h3a − h2b), negative when heat is
                            ' drawn. Example: qm_toev 1.0, h2b 30, h3a 22 gives −8.
                            obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)
                            ' With cop 4 and −8: e_kw = 2, and the hot side is |−2 − 8| = 10.
                            obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) : obj_munit3b.kw = Math.Abs((obj_munit3a.kw / obj_munit3b.cop) + obj_munit3a.kw)
                        Else
                            obj_munit3a.kw = 0 : obj_munit3b.e_kw = 0 : obj_munit3b.kw = 0
                        End If

                        ' The three unit 3 power labels are rounded to one decimal.
                        lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                        lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                        lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"

                        'berekening na condensor in unit 3a= unit 3b
                        With obj_munit3b
                            ' When the pump runs, 3b is 2b's temperature plus the hot-side power
                            ' over qm_toev. Example: 2b 10 °C, 3b.kw 10, qm_toev 1.0 gives 20 °C.
                            ' Otherwise it stays at 2b's temperature.
                            If obj_munit2b.temp > obj_munit3a.temp Then : .temp = obj_munit2b.temp + ((obj_munit3b.kw / qm_toev)) : Else : .temp = obj_munit2b.temp : End If

                            ' 3b takes its moisture and pressure from 3a. Any moisture the 3a
                            ' clamp removed is therefore missing from 3b as well.
                            .abs_vocht = obj_munit3a.abs_vocht : .luchtdruk = obj_munit3a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op over saturatie unit3b___
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 6 passes 2b's five fields into 3b unchanged, with no berekening call.
                    Case 6
                        '--------------------------toestel uitgeschakeld--waarden x geven-----------------
                        With obj_munit3b
                            .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie : .luchtdruk = obj_munit2b.luchtdruk
                        End With
                End Select

                '-----------------------------------------------------------------------------------------
                '---gekoeld/verwarmd deel------------in winter bevochtigen-------------------------
                '---temp/rv/abs/ekj van 3b = 6b-----------------------------------------
                With obj_munit6b
                    ' The exhaust point 6b is rebuilt from 3b's temperature, moisture and
                    ' pressure. This makes unit 3's outlet the return air that the next tick's
                    ' exchanger sees.
                    .temp = obj_munit3b.temp : .rel_vocht = 0 : .abs_vocht = obj_munit3b.abs_vocht : .ntb = 0 : .luchtdruk = obj_munit3b.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'destijds berekening 7a als
                With obj_munit7a
                    ' 7a keeps the temperature from the exchanger step but now takes 6b's updated
                    ' moisture and 3b's pressure.
                    .rel_vocht = 0 : .abs_vocht = obj_munit6b.abs_vocht : .ntb = 0 : .luchtdruk = obj_munit3b.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                '--verdamper and het condensor-----------
                If obj_munit2a.temp > obj_munit2b.temp Then
                    ' Pump between 2a and 2b: cold-side power = qm_toev × (h2b − h2a). It runs
                    ' only when 2a is warmer than 2b. Example: h2a 30, h2b 24, qm_toev 1.0 gives
                    ' −6.
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    ' With cop 3 and −6: e_kw = 2 and the hot side is |−2 − 6| = 8.
                    obj_wtw_b.kw = Math.Abs((obj_wtw_a.kw / obj_wtw_b.cop) + obj_wtw_a.kw) : obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    ' Here the 2b label gets the cold-side power and the 7b label the hot-side
                    ' power. Index 5 uses the opposite label pairing.
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"

                Else
                    ' No lift: all three powers are zeroed before being shown.
                    obj_wtw_a.kw = 0 : obj_wtw_b.kw = 0 : obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                End If

                '--berekening unit7b------------
                With obj_munit7b
                    .abs_vocht = obj_munit7a.abs_vocht

                    ' 7b is 7a plus the hot-side power over qm_toev when the pump runs. Example:
                    ' 7a 13 °C, 8 kW, qm_toev 1.0 gives 21 °C.
                    If obj_munit2a.temp > obj_munit2b.temp Then : .temp = obj_munit7a.temp + ((obj_wtw_b.kw / qm_toev)) : Else : .temp = obj_munit7a.temp : End If

                    ' 7b carries 7a's moisture and 3b's pressure into berekening.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_munit3b.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            ' Index 7 first processes 6a through unit 4 into 4b. 4b then replaces 6b as the
            ' exhaust side of the exchanger, and the rest follows index 6: the 2b cap, unit 3, 7a
            ' and the 2a-to-2b heat pump into 7b.
            Case 7 '-------------warmtepomp in buitenlucht 1,2a,2b tem4a,5a,5b--------------------
                twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp.Visible = False : kantherm.Visible = False : evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                '--verwarmen a/c-----------------------------------------------
                Select Case Cbo_unit4.SelectedIndex
                    ' Unit 4 modes 0 and 1 heat 6a by waarde at constant moisture into 4b.
                    Case 0, 1
                        With obj_munit4b
                            .abs_vocht = obj_munit6a.abs_vocht
                            .temp = obj_munit6a.temp + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren of 1a niet oversatureerd; en daar aan meegeven------
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 2 adds waarde to 6a's moisture at 6a's temperature.
                    Case 2 '-----------------------absolute tgv 3b--------------------------
                        With obj_munit4b
                            .temp = obj_munit6a.temp
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit4b.waarde

                            .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 3 follows the same dew-point and constant-enthalpy steps as unit 3 mode
                    ' 3, working from 6a into 4b.
                    Case 3
                        '--------------------------------------dauwpunt berekening in unit6a-----
                        With obj_munit6a
                            ' Recomputes 6a with rel_vocht cleared and keeps the resulting dp as
                            ' 6a's dauwpunt and as the floor for 4b.
                            .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                        End With
                        dauwpunt_aanvoerlucht = dp

                        '-------------------------------------------------------------luchtverhitter-------------
                        'absolute tgv 4b_____
                        With obj_munit4b
                            ' Starts 4b at 6a's temperature with waarde added to the moisture.
                            .temp = obj_munit6a.temp : .abs_vocht = obj_munit6a.abs_vocht + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        '________________rv 4b is 0 en t4b is t5a_________ luchtverhitter kubus en al ontvochtigt___________
                        'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                        If obj_munit4b.temp > 0 Then
                            ' Solves 4b's temperature from 6a's enthalpy at 4b's moisture.
                            ' Example: h6a 45 and 8 g/kg give (45 − 20.005) / 1.020912 ≈ 24.5 °C.
                            ' Negative results are replaced by 0.
                            If obj_munit4b.waarde > 0 And obj_munit6a.rel_vocht < 1 Then

                                'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                                unit_4_nieuw_temp = ((obj_munit6a.enthalpie - (obj_munit4b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit4b.abs_vocht / 1000) * 1.864)))
                                If unit_4_nieuw_temp > 0 Then : obj_munit4b.temp = unit_4_nieuw_temp : Else : obj_munit4b.temp = 0 : End If
                                ' Recomputes 4b at the solved temperature.
                                obj_munit4b.ntb = 0 : obj_munit4b.rel_vocht = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                            Else
                                ' When the condition fails, only the temperature is reset to 6a's;
                                ' 4b's earlier moisture and enthalpy are kept.
                                obj_munit4b.temp = obj_munit6a.temp
                            End If
                        End If

                        '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                        If obj_munit4b.rel_vocht > 1 Then obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)

                        '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                        If obj_munit4b.temp < dauwpunt_aanvoerlucht Then
                            'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                            obj_munit4b.temp = dauwpunt_aanvoerlucht : obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                        End If

                    ' Mode 4 copies 6a into 4b, adds waarde to the pressure, recomputes with
                    ' rel_vocht cleared, and clamps.
                    Case 4
                        '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------
                        'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                        '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                        'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                        With obj_munit4b
                            .temp = obj_munit6a.temp : .rel_vocht = obj_munit6a.rel_vocht : .abs_vocht = obj_munit6a.abs_vocht : .enthalpie = obj_munit6a.enthalpie
                            .luchtdruk = obj_munit6a.luchtdruk + obj_munit4b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)

                            'controleren op oversaturatie----
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 5 uses 4a as the cold side, at whatever temperature it already holds,
                    ' and 4b as the hot side, starting from 6a.
                    Case 5
                        'verhitten combi oliekachel

                        With obj_munit4a
                            ' 4a takes 6a's moisture and pressure and uses a 0.99 clamp threshold.
                            .abs_vocht = obj_munit6a.abs_vocht : .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op oversaturatie in unit4a_____ en aan unit4a = 4b_____
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Power is computed only when 6a is warmer than 4a. 4a.kw = qm_toev × (h4a
                        ' − h6a), negative when heat is drawn.
                        If obj_munit6a.temp > obj_munit4a.temp Then
                            obj_munit4a.kw = qm_toev * (obj_munit4a.enthalpie - obj_munit6a.enthalpie)

                            ' e_kw = |kw / cop| and the hot side is |kw / cop + kw|. With kw −6
                            ' and cop 3 that gives 2 and 8.
                            obj_munit4b.e_kw = Math.Abs(obj_munit4a.kw / obj_munit4b.cop) : obj_munit4b.kw = Math.Abs((obj_munit4a.kw / obj_munit4b.cop) + obj_munit4a.kw)
                        Else
                            obj_munit4a.kw = 0 : obj_munit4b.e_kw = 0 : obj_munit4b.kw = 0
                        End If

                        ' The unit 4 power labels are rounded to one decimal.
                        lbl_unit4_verdamper.Text = Math.Round(obj_munit4a.kw, 1) & " Kw"
                        lbl_unit4_condensor.Text = Math.Round(obj_munit4b.kw, 1) & " Kw"
                        lbl_unit4_e_input.Text = "< E_Input : " & Math.Round(obj_munit4b.e_kw, 1) & " Kw"

                        'berekening na condensor in unit 3a= unit 3b
                        With obj_munit4b
                            ' 4b is 6a's temperature plus the hot-side power over qm_toev, or just
                            ' 6a's temperature when the pump is idle.
                            If obj_munit6a.temp > obj_munit4a.temp Then : .temp = obj_munit6a.temp + ((obj_munit4b.kw / qm_toev)) : Else : .temp = obj_munit6a.temp : End If

                            ' 4b's moisture and pressure come from 4a, so any condensation on the
                            ' cold side carries through.
                            .abs_vocht = obj_munit4a.abs_vocht : .luchtdruk = obj_munit4a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op over saturatie unit3b___
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 6 copies 6a's fields into 4b without recomputing.
                    Case 6
                        '------------------------------------defrost schakeld unit4 uit en met waarden x vullen----
                        With obj_munit4b
                            .temp = obj_munit6a.temp : .rel_vocht = obj_munit6a.rel_vocht : .abs_vocht = obj_munit6a.abs_vocht : .enthalpie = obj_munit6a.enthalpie : .luchtdruk = obj_munit6a.luchtdruk
                        End With
                End Select

                '---temperatuur unit1a-------
                '   buit en toevoer lucht mengen
                '   punt 1 is een mengpunt van buiten en toevoer met twintercolie,kruisstroom,wtw
                obj_munit1a.temp = ((qm_buit * obj_buiten.temp) + (qm_rec * obj_munit7b.temp)) / qm_toev

                '--abs berekenung achteraf-------------------------------------------------------------

                With obj_munit1a
                    ' The moisture mix uses the previous tick's 7b, as does the temperature mix
                    ' above.
                    .abs_vocht = ((qm_buit * obj_buiten.abs_vocht) + (qm_rec * obj_munit7b.abs_vocht)) / (qm_toev) : .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Keeps the dp value after 1a's final call for a possible 2a saturation
                    ' correction.
                    obj_munit1a.dauwpunt = dp
                End With

                ' Uses this tick's 4b, just produced by unit 4, as the warm side of the exchanger.
                delta_t = obj_munit4b.temp - obj_munit1a.temp

                ' No difference or zero efficiency: 2a equals 1a and 7a equals 4b.
                If delta_t = 0 Or wtw_rendement = 0 Then
                    obj_munit2a.temp = obj_munit1a.temp
                    obj_munit7a.temp = obj_munit4b.temp

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' 2a moves toward 4b by wtw_rendement percent, and 7a moves away by the same
                    ' amount.
                    obj_munit2a.temp = (((obj_munit4b.temp - obj_munit1a.temp) * (wtw_rendement / 100)) + obj_munit1a.temp)
                    obj_munit7a.temp = (obj_munit4b.temp - ((obj_munit4b.temp - obj_munit1a.temp) * (wtw_rendement / 100)))

                    '--berekening dauwpunt unit7a-----------------------
                    With obj_munit7a
                        ' 7a keeps 4b's moisture at its lowered temperature.
                        .abs_vocht = obj_munit4b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' 2a keeps 1a's moisture at its raised temperature.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--controleren of 2a niet oversatureerd-----
                    If obj_munit2a.rel_vocht >= 1 Then
                        '---1a berekening dauwpunt-----------------
                        With obj_dauwpunt
                            ' A saturated 2a restarts on saturation at 1a's stored dauwpunt.
                            .temp = obj_munit1a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' ----7a berekening dauwpunt toe in sat lijn aangeven--------
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' Balance (h7a − h4b) − (h1a − h2a). It is searched whenever over is 0.1 or
                    ' more, with at most 200 steps of 0.1 K.
                    over = obj_munit7a.enthalpie - obj_munit4b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    tel = 200
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 2a plots controleren-----
                        With obj_munit2a
                            ' One 0.1 K step down the saturation line for 2a.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Re-evaluates the balance after the step.
                        over = obj_munit7a.enthalpie - obj_munit4b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    Loop
                End If

                '---warmtepaal median---------------------------
                With obj_munit2b
                    ' 2b carries 2a's moisture.
                    .abs_vocht = obj_munit2a.abs_vocht

                    ' The previous tick's 2b temperature decides the case: at or above
                    ' wtw_a.waarde it is capped there; otherwise it follows 2a.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then
                        .temp = obj_wtw_a.waarde
                    Else
                        .temp = obj_munit2a.temp
                    End If

                    ' Recomputes 2b; the clamp below uses >=.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren of tegroote waarde rh niet boven 1 is
                    If .rel_vocht >= 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--verhitten c/a-------------------------------------------------------
                Select Case Cbo_unit3.SelectedIndex
                    ' Unit 3 in index 7 uses the same modes as in index 6, fed from 2b: modes 0
                    ' and 1 add waarde to the temperature.
                    Case 0, 1
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            .temp = obj_munit2b.temp + obj_munit3b.waarde

                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 2 adds waarde to the moisture at 2b's temperature.
                    Case 2 '-----------------------absolute tgv 3b--------------------------------
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde

                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End With

                    ' Mode 3 repeats the dew-point and constant-enthalpy steps from 2b into 3b.
                    Case 3
                        '----------------------------------klimaatbeheersing-----------------------------------------------------

                        'dauwpunt in unit2b
                        With obj_munit2b
                            ' Refreshes 2b with rel_vocht cleared and keeps the resulting dp as
                            ' 2b's dauwpunt and as the 3b floor.
                            .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                        End With

                        dauwpunt_aanvoerlucht = dp

                        '-------------------------------------------------------------luchtverhitter-------------

                        'absolute tgv 3b______
                        With obj_munit3b
                            ' 3b starts at 2b's temperature with the moisture raised by waarde.
                            .temp = obj_munit2b.temp : .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        '________________rv 3b is 0 en t3b is t2b_________ luchtverhitter kubus en al ontvochtigt___________

                        'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                        If obj_munit3b.temp > 0 Then
                            ' Same constant-enthalpy inversion as in index 6, applied only for
                            ' positive waarde and unsaturated 2b.
                            If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                                'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                                unit_3_nieuw_temp = ((obj_munit2b.enthalpie - (obj_munit3b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit3b.abs_vocht / 1000) * 1.864)))

                                ' Floors the solved temperature at 0 °C.
                                If unit_3_nieuw_temp > 0 Then : obj_munit3b.temp = unit_3_nieuw_temp : Else : obj_munit3b.temp = 0 : End If

                                ' Recomputes 3b at the solved temperature.
                                obj_munit3b.ntb = 0 : obj_munit3b.rel_vocht = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                            Else
                                ' Otherwise only the temperature is reset to 2b's.
                                obj_munit3b.temp = obj_munit2b.temp
                            End If
                        End If

                        '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                        If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                        '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                        If obj_munit3b.temp < dauwpunt_aanvoerlucht Then
                            'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                            obj_munit3b.temp = dauwpunt_aanvoerlucht : obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End If

                    ' Mode 4 copies 2b, adds waarde to the pressure, recomputes and clamps.
                    Case 4
                        '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------

                        'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                        '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                        'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                        With obj_munit3b
                            ' The copied rel_vocht is cleared before berekening on the next line.
                            .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie
                            .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                            'controleren op oversaturatie----
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 5 heat pump from 2b, with 3a as the cold side at its existing
                    ' temperature.
                    Case 5
                        'verhitten combi oliekachel

                        With obj_munit3a
                            ' 3a takes 2b's moisture and pressure; its clamp threshold is 0.99.
                            .abs_vocht = obj_munit2b.abs_vocht : .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op oversaturatie in unit3a_____ en aan unit3a = 3b_____
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Power only when 2b is warmer than 3a. The cold side is qm_toev × (h3a −
                        ' h2b).
                        If obj_munit2b.temp > obj_munit3a.temp Then
                            obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)
                            ' Hot side |kw / cop + kw| and input |kw / cop|. For kw −8 and cop 4
                            ' that gives 10 and 2.
                            obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) : obj_munit3b.kw = Math.Abs((obj_munit3a.kw / obj_munit3b.cop) + obj_munit3a.kw)
                        Else
                            obj_munit3a.kw = 0 : obj_munit3b.e_kw = 0 : obj_munit3b.kw = 0
                        End If

                        ' The unit 3 power labels are rounded to one decimal.
                        lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                        lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                        lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"

                        'berekening na condensor in unit 3a= unit 3b
                        With obj_munit3b
                            ' 3b is 2b's temperature plus the hot-side power over qm_toev when the
                            ' pump runs.
                            If obj_munit2b.temp > obj_munit3a.temp Then : .temp = obj_munit2b.temp + ((obj_munit3b.kw / qm_toev)) : Else : .temp = obj_munit2b.temp : End If

                            ' 3b's moisture and pressure come from 3a.
                            .abs_vocht = obj_munit3a.abs_vocht : .luchtdruk = obj_munit3a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op over saturatie unit3b___
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 6 passes 2b through unchanged.
                    Case 6
                        '--------------------------toestel uitgeschakeld--waarden x geven-----------------
                        With obj_munit3b
                            .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie : .luchtdruk = obj_munit2b.luchtdruk
                        End With
                End Select

                '-----------------------------------------------------------------------------------------------------
                '---gekoeld/verwarmd deel------------in winter bevochtigen-------------------------
                '---temp/rv/abs/ekj van 3b = 7a-----------------------------------------
                With obj_munit7a
                    ' 7a keeps the exchanger temperature and takes 4b's moisture, with 3b's
                    ' pressure. In index 7, 6b is not rebuilt from 3b.
                    .rel_vocht = 0 : .abs_vocht = obj_munit4b.abs_vocht : .ntb = 0 : .luchtdruk = obj_munit3b.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                '--verdamper and het condensor-----------
                If obj_munit2a.temp > obj_munit2b.temp Then
                    ' Same 2a-to-2b pump as in index 6: cold side qm_toev × (h2b − h2a), hot side
                    ' and input derived with cop.
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    obj_wtw_b.kw = Math.Abs((obj_wtw_a.kw / obj_wtw_b.cop) + obj_wtw_a.kw) : obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    ' As in index 6, the 2b label gets the cold-side power and the 7b label the
                    ' hot-side power.
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"

                Else
                    ' With 2a no warmer than 2b, all three powers are zero.
                    obj_wtw_a.kw = 0 : obj_wtw_b.kw = 0 : obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_UNIT7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                End If

                '--berekening unit7b------------
                With obj_munit7b
                    ' 7b keeps 7a's moisture.
                    .abs_vocht = obj_munit7a.abs_vocht

                    If obj_munit2a.temp > obj_munit2b.temp Then
                        ' The hot side heats the exhaust outlet by wtw_b.kw / qm_toev. Example: 7a
                        ' 12 °C, 9 kW, qm_toev 1.5 gives 18 °C.
                        .temp = obj_munit7a.temp + ((obj_wtw_b.kw / qm_toev))
                    Else
                        .temp = obj_munit7a.temp
                    End If

                    ' Recomputes 7b at the new temperature with 3b's pressure, then clamps.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_munit3b.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            ' Index 8 uses pure outside air. A first exchanger with wtw_rendement_1 runs between
            ' 1a and 2b, giving 2a and 3b. A heat pump draws on 2a, unit 5 treats 6a into 5b, and
            ' a second exchanger with wtw_rendement_2 runs between 3b and 5b, giving 4b and 8.
            Case 8
                twincoil.Visible = False : kruisstroomwisselaar.Visible = False : warmtewiel.Visible = False : warmtepomp.Visible = False : kantherm.Visible = False : warmtepomp_3.Visible = False
                evmelor.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                '--unit1a 100% buitenlucht-------
                With obj_munit1a
                    ' 1a copies the outside temperature and moisture instead of mixing with return
                    ' air, so 7b's previous value does not enter this branch.
                    .temp = obj_buiten.temp : .abs_vocht = obj_buiten.abs_vocht : .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op over saturatie----------
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Keeps the dp value after 1a's final call for the 2a saturation correction.
                    obj_munit1a.dauwpunt = dp
                End With

                ' 2b is only recomputed later in this branch, so this uses the 2b left by the
                ' previous tick as the warm side.
                delta_t = obj_munit2b.temp - obj_munit1a.temp

                ' Zero difference or zero wtw_rendement_1: 2a equals 1a and 3b equals 2b.
                If delta_t = 0 Or wtw_rendement_1 = 0 Then
                    obj_munit2a.temp = obj_munit1a.temp
                    obj_munit3b.temp = obj_munit2b.temp

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' In the no-transfer case 2a keeps 1a's moisture; 3b is completed after
                        ' the pump step.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Example: 2b 20 °C, 1a 0 °C, wtw_rendement_1 50 gives 2a 10 °C; the next line
                    ' gives 3b 10 °C.
                    obj_munit2a.temp = (((obj_munit2b.temp - obj_munit1a.temp) * (wtw_rendement_1 / 100)) + obj_munit1a.temp)
                    obj_munit3b.temp = (obj_munit2b.temp - ((obj_munit2b.temp - obj_munit1a.temp) * (wtw_rendement_1 / 100)))

                    '--berekening dauwpunt unit3b-----------------------
                    With obj_munit3b
                        ' 3b keeps 2b's moisture at its lowered temperature.
                        .abs_vocht = obj_munit2b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--berekening dauwpunt unit2a-----------------------
                    With obj_munit2a
                        ' 2a keeps 1a's moisture at its raised temperature.
                        .abs_vocht = obj_munit1a.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '--controleren of 2a niet oversatureerd-----
                    If obj_munit2a.rel_vocht >= 1 Then
                        '---1a berekening dauwpunt-----------------
                        With obj_dauwpunt
                            ' A saturated 2a restarts on saturation at 1a's stored dauwpunt.
                            .temp = obj_munit1a.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' ----7a berekening dauwpunt toe in sat lijn aangeven--------
                        With obj_munit2a
                            ' 2a takes the saturated state found at that dauwpunt.
                            .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' Balance (h3b − h2b) − (h1a − h2a) for this exchanger, searched whenever over
                    ' is 0.1 or more.
                    over = obj_munit3b.enthalpie - obj_munit2b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)

                    ' At most 200 steps of 0.1 K.
                    tel = 200
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 2a plots controleren-----
                        With obj_munit2a
                            ' One 0.1 K step down the saturation line for 2a.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Recomputes the balance with the new h2a.
                        over = obj_munit3b.enthalpie - obj_munit2b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    Loop
                End If

                '---warmtepaal median---------------------------
                With obj_munit2b
                    ' 2b carries 2a's moisture.
                    .abs_vocht = obj_munit2a.abs_vocht
                    ' The previous tick's 2b temperature decides the case: at or above
                    ' wtw_a.waarde it is capped there; otherwise it follows 2a.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then : .temp = obj_wtw_a.waarde : Else : .temp = obj_munit2a.temp : End If
                    ' Recomputes 2b; the clamp below uses >=.
                    .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren of tegroote waarde rh niet boven 1 is
                    If .rel_vocht >= 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                '--verdamper and het condensor-----------
                If obj_munit2a.temp > obj_munit2b.temp Then
                    ' Pump between 2a and 2b, running only when 2a is warmer. Cold side qm_toev ×
                    ' (h2b − h2a); the hot side and input follow from cop.
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    obj_wtw_b.kw = Math.Abs((obj_wtw_a.kw / obj_wtw_b.cop) + obj_wtw_a.kw) : obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    ' Index 8 writes the hot-side power to Lbl_UNIT_kw, and Lbl_UNIT_t1 shows
                    ' str_t1, which this handler does not set.
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    Lbl_UNIT_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                    Lbl_UNIT_t1.Text = str_t1
                Else
                    ' No lift: powers are zeroed and the labels show 0.
                    obj_wtw_a.kw = 0 : obj_wtw_b.kw = 0 : obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_UNIT2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    Lbl_UNIT_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                    Lbl_UNIT_t1.Text = str_t1
                End If

                ' 3b is recomputed with 2b's final moisture at the temperature from the first
                ' exchanger.
                With obj_munit3b
                    .abs_vocht = obj_munit2b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                End With

                'verhitting case 1 of 2-----
                '----------------------------------unit5-verhitting---------------------------
                Select Case Cbo_unit5.SelectedIndex
                    ' Unit 5 in index 8 works from 6a: modes 0 and 1 raise the temperature by
                    ' waarde at constant moisture.
                    Case 0, 1
                        With obj_munit5b
                            .abs_vocht = obj_munit6a.abs_vocht
                            .temp = obj_munit6a.temp + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren of 1a niet oversatureerd; en daar aan meegeven------
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 2 adds waarde to 6a's moisture at 6a's temperature.
                    Case 2 '-----------------------absolute tgv 3b--------------------------------
                        With obj_munit5b
                            .temp = obj_munit6a.temp
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 3 repeats the dew-point and constant-enthalpy steps from 6a into 5b.
                    Case 3
                        '----------------------------------klimaatbeheersing-----------------------------------------------------

                        'dauwpunt in unit6a
                        With obj_munit6a
                            ' Refreshes 6a with rel_vocht cleared and keeps the resulting dp as
                            ' 6a's dauwpunt and as the 5b floor.
                            .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                        End With

                        dauwpunt_aanvoerlucht = dp

                        '-------------------------------------------------------------luchtverhitter-------------

                        'absolute tgv 3b______
                        With obj_munit5b
                            ' 5b starts at 6a's temperature with waarde added to the moisture.
                            .temp = obj_munit6a.temp : .abs_vocht = obj_munit6a.abs_vocht + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        '________________rv 3b is 0 en t3b is t2b_________ luchtverhitter kubus en al ontvochtigt___________

                        'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                        If obj_munit5b.temp > 0 Then
                            ' Solves 5b's temperature from 6a's enthalpy at 5b's moisture, only
                            ' for positive waarde and unsaturated 6a.
                            If obj_munit5b.waarde > 0 And obj_munit6a.rel_vocht < 1 Then
                                'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                                unit_5_nieuw_temp = (obj_munit6a.enthalpie - (obj_munit5b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit5b.abs_vocht / 1000) * 1.864))
                                ' Floors the result at 0 °C.
                                If unit_5_nieuw_temp > 0 Then : obj_munit5b.temp = unit_5_nieuw_temp : Else : obj_munit5b.temp = 0 : End If
                                obj_munit5b.ntb = 0 : obj_munit5b.rel_vocht = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                            Else
                                ' Otherwise only the temperature is reset to 6a's.
                                obj_munit5b.temp = obj_munit6a.temp
                            End If
                        End If

                        '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                        If obj_munit5b.rel_vocht > 1 Then obj_munit5b.abs_vocht = 0 : obj_munit5b.rel_vocht = 1 : obj_munit5b.ntb = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)

                        '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                        If obj_munit5b.temp < dauwpunt_aanvoerlucht Then
                            'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                            obj_munit5b.temp = dauwpunt_aanvoerlucht : obj_munit5b.abs_vocht = 0 : obj_munit5b.rel_vocht = 1 : obj_munit5b.ntb = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                        End If

                    ' Mode 4 copies 6a into 5b, adds waarde to the pressure, recomputes and
                    ' clamps.
                    Case 4
                        '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------

                        'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                        '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                        'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                        With obj_munit5b
                            ' The copied rel_vocht is cleared before berekening on the next line.
                            .temp = obj_munit6a.temp : .rel_vocht = obj_munit6a.rel_vocht : .abs_vocht = obj_munit6a.abs_vocht : .enthalpie = obj_munit6a.enthalpie
                            .luchtdruk = obj_munit6a.luchtdruk + obj_munit5b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)

                            'controleren op oversaturatie----
                            If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 5 uses 5a as the cold side, at its existing temperature, with 6a's
                    ' moisture.
                    Case 5
                        'verhitting combi oliekachel

                        With obj_munit5a
                            ' 5a's clamp threshold is 0.99.
                            .abs_vocht = obj_munit6a.abs_vocht : .luchtdruk = obj_munit6a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op oversaturatie in unit5a_____ en aan unit5a = 5b_____
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With


                        ' Power only when 6a is warmer than 5a. The cold side is qm_toev × (h5a −
                        ' h6a).
                        If obj_munit6a.temp > obj_munit5a.temp Then
                            obj_munit5a.kw = qm_toev * (obj_munit5a.enthalpie - obj_munit6a.enthalpie)

                            ' With kw −6 and cop 3: e_kw 2 and hot side 8.
                            obj_munit5b.e_kw = Math.Abs(obj_munit5a.kw / obj_munit5b.cop) : obj_munit5b.kw = Math.Abs((obj_munit5a.kw / obj_munit5b.cop) + obj_munit5a.kw)
                        Else
                            obj_munit5a.kw = 0 : obj_munit5b.e_kw = 0 : obj_munit5b.kw = 0
                        End If

                        ' The unit 5 power labels are rounded to one decimal.
                        lbl_unit5_verdamper.Text = Math.Round(obj_munit5a.kw, 1) & " Kw"
                        lbl_unit5_condensor.Text = Math.Round(obj_munit5b.kw, 1) & " Kw"
                        lbl_unit5_e_input.Text = "< E_Input : " & Math.Round(obj_munit5b.e_kw, 1) & " Kw"

                        'berekening na condensor in unit 3a= unit 3b
                        With obj_munit5b
                            ' 5b is 6a's temperature plus the hot-side power over qm_toev when the
                            ' pump runs.
                            If obj_munit6a.temp > obj_munit5a.temp Then : .temp = obj_munit6a.temp + ((obj_munit5b.kw / qm_toev)) : Else : .temp = obj_munit6a.temp : End If

                            ' 5b's moisture and pressure come from 5a.
                            .abs_vocht = obj_munit5a.abs_vocht : .luchtdruk = obj_munit5a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                            'controleren op over saturatie unit3b___
                            If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                    ' Mode 6 passes 6a's fields into 5b unchanged.
                    Case 6 '------------------------------------defrost schakeld unit4 uit en met waarden x vullen----
                        With obj_munit5b
                            .temp = obj_munit6a.temp : .rel_vocht = obj_munit6a.rel_vocht : .abs_vocht = obj_munit6a.abs_vocht : .enthalpie = obj_munit6a.enthalpie : .luchtdruk = obj_munit6a.luchtdruk
                        End With
                End Select

                '----------------------------------------------------------------rekenen unit5b kout af-----
                With obj_munit3b
                    ' Recomputes 3b with rel_vocht cleared at the outside pressure, then clamps
                    ' and keeps the resulting dp as 3b's dauwpunt for the 4b correction.
                    .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    obj_munit3b.dauwpunt = dp
                End With

                ' The second exchanger uses 5b as the warm side and 3b as the cold side.
                delta_t = obj_munit5b.temp - obj_munit3b.temp
                ' No difference or zero wtw_rendement_2 passes both through: 4b equals 3b and 8
                ' equals 5b.
                If delta_t = 0 Or wtw_rendement_2 = 0 Then
                    obj_munit4b.temp = obj_munit3b.temp
                    obj_munit8.temp = obj_munit5b.temp
                Else
                    ' Example: 3b 10 °C, 5b 22 °C, wtw_rendement_2 50 gives 4b 16 °C and 8 at 16
                    ' °C.
                    obj_munit4b.temp = (((obj_munit5b.temp - obj_munit3b.temp) * (wtw_rendement_2 / 100)) + obj_munit3b.temp)
                    obj_munit8.temp = (obj_munit5b.temp - ((obj_munit5b.temp - obj_munit3b.temp) * (wtw_rendement_2 / 100)))
                End If

                '--berekening unit5b berekening van rv abs-------------------------------------------------------------

                With obj_munit5b
                    ' 5b clears abs_vocht but keeps rel_vocht. Its moisture is therefore
                    ' recomputed from its temperature and relative humidity at the outside
                    ' pressure.
                    .abs_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Keeps the dp value after 5b's call as 5b's dauwpunt. Point 8 starts its
                    ' saturation search there.
                    obj_munit5b.dauwpunt = dp
                End With

                '---berekening unit8-------
                With obj_munit8
                    ' Point 8 takes 5b's moisture at the temperature given by the second
                    ' exchanger.
                    .abs_vocht = obj_munit5b.abs_vocht : .ntb = 0 : .rel_vocht = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    '--controleren of 1a niet oversatureerd; en daar aan meegeven------
                    If .rel_vocht > 1 Then
                        ' The clamp also resets point 8's pressure to the outside pressure.
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                '--berekening unit9_____rv 100%_____________afkoeling of verwarming_____________________________
                With obj_munit3b

                    ' Recomputes 3b a second time, in the same way as above, with the same clamp
                    ' and dauwpunt capture.
                    .rel_vocht = 0 : .ntb = 0 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                    'controleren op oversaturatie
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                    obj_munit3b.dauwpunt = dp
                End With

                '--berekening unit4b------------
                With obj_munit4b
                    ' 4b takes 3b's moisture at its exchanger temperature.
                    .ntb = 0 : .rel_vocht = 0 : .abs_vocht = obj_munit3b.abs_vocht : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                ' A saturated 4b restarts on saturation at 3b's dauwpunt and is searched downward.
                If obj_munit4b.rel_vocht >= 1 Then
                    '--oversaturatie in 4b: dauwpunt van 3b op de sat lijn-----
                    With obj_dauwpunt
                        ' obj_dauwpunt becomes the saturated state at 3b's stored dauwpunt.
                        .temp = obj_munit3b.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit4b
                        ' 4b takes that saturated state.
                        .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' Balance (h8 − h5b) − (h3b − h4b). Lowering 4b lowers h4b and shrinks over.
                    over = obj_munit8.enthalpie - obj_munit5b.enthalpie - (obj_munit3b.enthalpie - obj_munit4b.enthalpie)

                    ' At most 200 steps of 0.1 K.
                    tel = 200
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1

                        '--oversaturatie in 4b plots controleren-----
                        With obj_munit4b
                            ' One 0.1 K step down the saturation line for 4b.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Recomputes the balance after each step.
                        over = obj_munit8.enthalpie - obj_munit5b.enthalpie - (obj_munit3b.enthalpie - obj_munit4b.enthalpie)
                    Loop

                End If

                ' A saturated point 8 is handled the same way, starting from 5b's stored dauwpunt.
                If obj_munit8.rel_vocht >= 1 Then
                    '---achterwaarts handelen en terug opgaan do lijn t2b->t6a->rh6a-----
                    '________afkoeling_______________________________________
                    'temp en  op dezelfde lijn krijg unit6a terwijl 3b  te vinden op sat curve
                    With obj_dauwpunt
                        ' Saturated scratch state at 5b's dauwpunt.
                        .temp = obj_munit5b.dauwpunt : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit8
                        ' Point 8 restarts on the saturation line at that temperature.
                        .temp = obj_dauwpunt.temp : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' Mirrored balance (h4b − h3b) − (h5b − h8). Lowering point 8 widens h5b − h8
                    ' and shrinks over.
                    over = obj_munit4b.enthalpie - obj_munit3b.enthalpie - (obj_munit5b.enthalpie - obj_munit8.enthalpie)

                    ' Same 200-step cap as the other searches.
                    tel = 200
                    Do Until tel = 0 Or over < 0.1
                        tel = tel - 1
                        '--oversaturatie in unit8 plots controleren-----
                        With obj_munit8
                            ' One 0.1 K step down the saturation line for point 8.
                            .temp = .temp - 0.1 : .abs_vocht = 0 : .ntb = 0 : .rel_vocht = 1 : .luchtdruk = obj_buiten.luchtdruk : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Recomputes the balance with the lowered point 8.
                        over = obj_munit4b.enthalpie - obj_munit3b.enthalpie - (obj_munit5b.enthalpie - obj_munit8.enthalpie)
                    Loop
                End If

        End Select
        'einde van warmtepomp threstschakelingen-------------------------------------------------

        If Not Cbo_wtw_k.SelectedIndex = 6 And Not Cbo_wtw_k.SelectedIndex = 7 And Not Cbo_wtw_k.SelectedIndex = 8 Then
            '----------------------------------------------------------------unit3----warmtepomp------
            Select Case Cbo_unit3.SelectedIndex
                ' This block runs only for indices 0 to 5. Indices 6 and 7 handle unit 3 inside
                ' their own branch, and index 8 does not use it. Modes 0 and 1 raise 2b's
                ' temperature by waarde at constant moisture.
                Case 0, 1
                    ' 3b starts from 2b, so whatever the recovery branch left in 2b is the input
                    ' here.
                    With obj_munit3b
                        .abs_vocht = obj_munit2b.abs_vocht
                        .temp = obj_munit2b.temp + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' Clamps 3b onto saturation when the result holds more moisture than its
                    ' temperature allows.
                    With obj_munit3b '-------------------------controle oversaturatie----
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                ' Mode 2 adds waarde to 2b's moisture at 2b's temperature.
                Case 2 '-----------------------absolute tgv 3b--------------------------------
                    With obj_munit3b
                        .temp = obj_munit2b.temp
                        .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                ' Mode 3: note 2b's dew point, add waarde to the moisture, then solve the
                ' temperature at constant enthalpy, floored at 0 °C.
                Case 3
                    '----------------------------------klimaatbeheersing-----------------------------------------------------

                    'dauwpunt in unit2b
                    With obj_munit2b
                        ' Refreshes 2b with rel_vocht cleared and keeps the resulting dp as 2b's
                        ' dauwpunt and as the 3b floor.
                        .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                    End With

                    ' The floor below lifts 3b onto saturation at this temperature if 3b ends up
                    ' colder.
                    dauwpunt_aanvoerlucht = dp

                    '-------------------------------------------------------------luchtverhitter-------------

                    'absolute tgv 3b______
                    With obj_munit3b
                        ' 3b starts at 2b's temperature with waarde added to the moisture.
                        .temp = obj_munit2b.temp : .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '________________rv 3b is 0 en t3b is t2b_________ luchtverhitter kubus en al ontvochtigt___________

                    'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                    If obj_munit3b.temp > 0 Then
                        ' Inversion of h = 1.006·t + x·(2500.6 + 1.864·t) using 2b's enthalpy.
                        ' Example: h 50, 12 g/kg gives (50 − 30.007) / 1.028368 ≈ 19.4 °C.
                        If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                            'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                            unit_3_nieuw_temp = ((obj_munit2b.enthalpie - (obj_munit3b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit3b.abs_vocht / 1000) * 1.864)))
                            ' Negative results are replaced by 0 °C.
                            If unit_3_nieuw_temp > 0 Then : obj_munit3b.temp = unit_3_nieuw_temp : Else : obj_munit3b.temp = 0 : End If
                            ' Recomputes 3b at the solved temperature.
                            obj_munit3b.ntb = 0 : obj_munit3b.rel_vocht = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        Else
                            ' When the condition fails, only the temperature is reset to 2b's.
                            obj_munit3b.temp = obj_munit2b.temp
                        End If
                    End If

                    '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                    If obj_munit3b.rel_vocht > 1 Then obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                    '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                    If obj_munit3b.temp < dauwpunt_aanvoerlucht Then
                        'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                        obj_munit3b.temp = dauwpunt_aanvoerlucht : obj_munit3b.abs_vocht = 0 : obj_munit3b.rel_vocht = 1 : obj_munit3b.ntb = 0 : obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                    End If

                ' Mode 4 copies 2b into 3b, adds waarde to the pressure, recomputes with rel_vocht
                ' cleared and clamps.
                Case 4
                    '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------

                    'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                    '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                    'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                    With obj_munit3b
                        ' The copied rel_vocht is cleared before berekening on the next line.
                        .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie
                        .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)

                        'controleren op oversaturatie----
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 5 heat pump with 3a as the cold side, at its existing temperature, fed by
                ' 2b.
                Case 5
                    'verhitten combi oliekachel

                    With obj_munit3a
                        ' 3a's clamp threshold is 0.99.
                        .abs_vocht = obj_munit2b.abs_vocht : .luchtdruk = obj_munit2b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op oversaturatie in unit3a_____ en aan unit3a = 3b_____
                        If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With


                    ' Power only when 2b is warmer than 3a. The cold side is qm_toev × (h3a −
                    ' h2b).
                    If obj_munit2b.temp > obj_munit3a.temp Then
                        obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)
                        ' Here the hot side is |kw| + e_kw. For negative kw and positive cop this
                        ' equals |kw / cop + kw|: kw −8 and cop 4 give 8 + 2 = 10.
                        obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) : obj_munit3b.kw = Math.Abs(obj_munit3a.kw) + obj_munit3b.e_kw
                    Else
                        obj_munit3a.kw = 0 : obj_munit3b.e_kw = 0 : obj_munit3b.kw = 0
                    End If
                    ' The unit 3 power labels are rounded to one decimal.
                    lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                    lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                    lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"

                    'berekening na condensor in unit 3a= unit 3b
                    With obj_munit3b
                        ' When running, 3b starts from 3a's temperature plus the hot-side power
                        ' over qm_toev; in the index 6 and 7 branches it starts from 2b's.
                        ' Example: 3a 5 °C, 10 kW, qm_toev 1.0 gives 15 °C.
                        If obj_munit2b.temp > obj_munit3a.temp Then : .temp = obj_munit3a.temp + ((obj_munit3b.kw / qm_toev)) : Else : .temp = obj_munit2b.temp : End If

                        ' 3b's moisture and pressure come from 3a.
                        .abs_vocht = obj_munit3a.abs_vocht : .luchtdruk = obj_munit3a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op over saturatie unit3b___
                        If .rel_vocht > 0.99 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 6 copies 2b's fields into 3b unchanged.
                Case 6
                    '--------------------------toestel uitgeschakeld--waarden x geven-----------------
                    With obj_munit3b
                        .temp = obj_munit2b.temp : .rel_vocht = obj_munit2b.rel_vocht : .abs_vocht = obj_munit2b.abs_vocht : .enthalpie = obj_munit2b.enthalpie : .luchtdruk = obj_munit2b.luchtdruk
                    End With
            End Select
            '----------------------------------------------------------------unit3----end of warmtepomp------
        End If

        If Not Cbo_wtw_k.SelectedIndex = 6 And Not Cbo_wtw_k.SelectedIndex = 7 And Not Cbo_wtw_k.SelectedIndex = 8 Then
            '----------------------------------------------------------------unit4-----warmtepomp------
            Select Case Cbo_unit4.SelectedIndex
                ' Unit 4 for indices 0 to 5, fed from 3b. Modes 0 to 4 clear 4a's rel_vocht, so a
                ' stale 4a humidity is not shown from an earlier mode 5 run.
                Case 0, 1
                    obj_munit4a.rel_vocht = 0
                    With obj_munit4b
                        ' 4b keeps 3b's moisture at 3b's temperature plus waarde.
                        .abs_vocht = obj_munit3b.abs_vocht
                        .temp = obj_munit3b.temp + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    'controleren op oversaturatie
                    If obj_munit4b.rel_vocht > 1 Then
                        ' Clamps 4b onto saturation.
                        obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                    End If

                ' Mode 2 adds waarde to 3b's moisture at 3b's temperature.
                Case 2 '-----------------------rv 0 temp absol iet veranderd-------------------------
                    obj_munit4a.rel_vocht = 0
                    'verwarmen regulier
                    With obj_munit4b
                        .temp = obj_munit3b.temp

                        .abs_vocht = obj_munit3b.abs_vocht + obj_munit4b.waarde

                        .luchtdruk = obj_munit3b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    'controleren op oversaturatie
                    If obj_munit4b.rel_vocht > 1 Then obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)

                ' Mode 3 uses 3b's dew point as the floor and solves 4b's temperature at 3b's
                ' enthalpy.
                Case 3
                    'verwarmen klimaatbesturing
                    obj_munit4a.rel_vocht = 0
                    '--------------------------------------dauwpunt berekening in unit3b-----
                    With obj_munit3b
                        ' Refreshes 3b with rel_vocht cleared and keeps the resulting dp as 3b's
                        ' dauwpunt.
                        .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                    End With
                    dauwpunt_aanvoerlucht = dp

                    '-------------------------------------------------------------luchtverhitter-------------
                    'absolute tgv 4b_____
                    With obj_munit4b
                        ' 4b starts at 3b's temperature with waarde added to the moisture.
                        .temp = obj_munit3b.temp : .abs_vocht = obj_munit3b.abs_vocht + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '________________rv 4b is 0 en t4b is t5a_________ luchtverhitter kubus en al ontvochtigt___________
                    'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                    If obj_munit4b.temp > 0 Then
                        ' Only for positive waarde and unsaturated 3b is the constant-enthalpy
                        ' temperature solved.
                        If obj_munit4b.waarde > 0 And obj_munit3b.rel_vocht < 1 Then
                            'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                            unit_4_nieuw_temp = ((obj_munit3b.enthalpie - (obj_munit4b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit4b.abs_vocht / 1000) * 1.864)))
                            ' Negative results are replaced by 0 °C.
                            If unit_4_nieuw_temp > 0 Then : obj_munit4b.temp = unit_4_nieuw_temp : Else : obj_munit4b.temp = 0 : End If
                            obj_munit4b.ntb = 0 : obj_munit4b.rel_vocht = 0
                            ' Recomputes 4b at the solved temperature.
                            obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                        Else
                            ' Otherwise only the temperature is reset to 3b's.
                            obj_munit4b.temp = obj_munit3b.temp
                        End If
                    End If

                    '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                    If obj_munit4b.rel_vocht > 1 Then obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)

                    '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                    If obj_munit4b.temp < dauwpunt_aanvoerlucht Then
                        'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                        obj_munit4b.temp = dauwpunt_aanvoerlucht : obj_munit4b.abs_vocht = 0 : obj_munit4b.rel_vocht = 1 : obj_munit4b.ntb = 0 : obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                    End If

                ' Mode 4 copies 3b into 4b, adds waarde to the pressure, recomputes and clamps.
                Case 4
                    '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------
                    obj_munit4a.rel_vocht = 0
                    'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                    '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                    'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                    With obj_munit4b
                        ' The copied rel_vocht is cleared on the next line before berekening.
                        .temp = obj_munit3b.temp : .rel_vocht = obj_munit3b.rel_vocht : .abs_vocht = obj_munit3b.abs_vocht : .enthalpie = obj_munit3b.enthalpie
                        .luchtdruk = obj_munit3b.luchtdruk + obj_munit4b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)

                        'controleren op oversaturatie----
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 5 heat pump with 4a as the cold side, fed by 3b. Both clamps here use 1,
                ' not 0.99.
                Case 5
                    'verhitten combi oliekachel
                    With obj_munit4a
                        ' 4a's temperature is not assigned, so its existing value is used with
                        ' 3b's moisture.
                        .abs_vocht = obj_munit3b.abs_vocht : .luchtdruk = obj_munit3b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op oversaturatie in unit4a_____ en aan unit4a = 4b_____
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' Power only when 3b is warmer than 4a. The cold side is qm_toev × (h4a −
                    ' h3b).
                    If obj_munit3b.temp > obj_munit4a.temp Then
                        obj_munit4a.kw = qm_toev * (obj_munit4a.enthalpie - obj_munit3b.enthalpie)

                        ' Hot side |kw| + e_kw. With kw −6 and cop 3: 6 + 2 = 8.
                        obj_munit4b.e_kw = Math.Abs(obj_munit4a.kw / obj_munit4b.cop) : obj_munit4b.kw = Math.Abs(obj_munit4a.kw) + obj_munit4b.e_kw
                    Else
                        obj_munit4a.kw = 0 : obj_munit4b.e_kw = 0 : obj_munit4b.kw = 0
                    End If
                    ' The unit 4 power labels are rounded to one decimal.
                    lbl_unit4_condensor.Text = Math.Round(obj_munit4b.kw, 1) & " Kw"
                    lbl_unit4_verdamper.Text = Math.Round(obj_munit4a.kw, 1) & " Kw"
                    lbl_unit4_e_input.Text = "< E_Input : " & Math.Round(obj_munit4b.e_kw, 1) & " Kw"

                    'berekening na condensor in unit 4a= unit 4b____________
                    With obj_munit4b
                        ' When running, 4b is 4a's temperature plus the hot-side power over
                        ' qm_toev; otherwise 3b's temperature.
                        If obj_munit3b.temp > obj_munit4a.temp Then : .temp = obj_munit4a.temp + ((obj_munit4b.kw / qm_toev)) : Else : .temp = obj_munit3b.temp : End If

                        ' 4b's moisture and pressure come from 4a.
                        .abs_vocht = obj_munit4a.abs_vocht : .luchtdruk = obj_munit4a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op over saturatie unit3b___
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 6 copies 3b's fields into 4b unchanged.
                Case 6
                    '------------------------------------defrost schakeld unit4 uit en met waarden x vullen----
                    With obj_munit4b
                        .temp = obj_munit3b.temp : .rel_vocht = obj_munit3b.rel_vocht : .abs_vocht = obj_munit3b.abs_vocht : .enthalpie = obj_munit3b.enthalpie : .luchtdruk = obj_munit3b.luchtdruk
                    End With
            End Select
            '----------------------------------------------------------------unit4----end warmtepomp------
        End If

        If Not Cbo_wtw_k.SelectedIndex = 6 And Not Cbo_wtw_k.SelectedIndex = 7 And Not Cbo_wtw_k.SelectedIndex = 8 Then
            '----------------------------------------------------------------unit5-----warmtepomp------
            Select Case Cbo_unit5.SelectedIndex
                ' Unit 5 for indices 0 to 5, fed from 4b. Modes 0 to 4 and 6 clear 5a's rel_vocht.
                Case 0, 1
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        ' 5b keeps 4b's moisture at 4b's temperature plus waarde.
                        .abs_vocht = obj_munit4b.abs_vocht
                        .temp = obj_munit4b.temp + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)


                        'controleren op oversaturatie
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                ' Mode 2 adds waarde to 4b's moisture at 4b's temperature.
                Case 2 '-----------------------rv 0 temp absol iet veranderd-------------------------
                    obj_munit5a.rel_vocht = 0
                    'verwarmen regulier
                    With obj_munit5b
                        .temp = obj_munit4b.temp
                        .abs_vocht = obj_munit4b.abs_vocht + obj_munit5b.waarde

                        .luchtdruk = obj_munit4b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op oversaturatie
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 3 uses 4b's dew point as the floor and solves 5b's temperature at 4b's
                ' enthalpy.
                Case 3
                    'verwarmen klimaatbesturing
                    obj_munit5a.rel_vocht = 0
                    '--------------------------------------dauwpunt berekening in unit4b-----
                    With obj_munit4b
                        ' Refreshes 4b with rel_vocht cleared and keeps the resulting dp as 4b's
                        ' dauwpunt.
                        .rel_vocht = 0 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie) : .dauwpunt = dp
                    End With

                    dauwpunt_aanvoerlucht = dp

                    '-------------------------------------------------------------luchtverhitter-------------
                    'absolute tgv 4b_____
                    With obj_munit5b
                        ' 5b starts at 4b's temperature with waarde added to the moisture.
                        .temp = obj_munit4b.temp : .abs_vocht = obj_munit4b.abs_vocht + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    '________________rv 4b is 0 en t4b is t5a_________ luchtverhitter kubus en al ontvochtigt___________
                    'rel vocht 0 temp 2b bij waterretourbron door koud water en absolute is 0,020_____
                    If obj_munit5b.temp > 0 Then
                        ' Only for positive waarde and unsaturated 4b is the constant-enthalpy
                        ' temperature solved.
                        If obj_munit5b.waarde > 0 And obj_munit4b.rel_vocht < 1 Then
                            'kies 3b temp berekenen____________________van t2b naar visibaserel=0,02
                            unit_5_nieuw_temp = ((obj_munit4b.enthalpie - (obj_munit5b.abs_vocht / 1000) * (2500.6)) / (1.006 + ((obj_munit5b.abs_vocht / 1000) * 1.864)))
                            ' Negative results are replaced by 0 °C.
                            If unit_5_nieuw_temp > 0 Then : obj_munit5b.temp = unit_5_nieuw_temp : Else : obj_munit5b.temp = 0 : End If
                            obj_munit5b.ntb = 0 : obj_munit5b.rel_vocht = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                        Else
                            ' Otherwise only the temperature is reset to 4b's.
                            obj_munit5b.temp = obj_munit4b.temp
                        End If
                    End If

                    '_______________bij waterret__ absolute is 0,020_____controle op oversaturatie_____
                    If obj_munit5b.rel_vocht > 1 Then obj_munit5b.abs_vocht = 0 : obj_munit5b.rel_vocht = 1 : obj_munit5b.ntb = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)

                    '______________luchtverhitter op het einde____________max dauwpunt van de aanvoerlucht, met 3b op de sat lijn controle________
                    If obj_munit5b.temp < dauwpunt_aanvoerlucht Then
                        'dauwpunt is thans grootste_________dauwpunt aanvoerlucht voorstellen als verhitting na de batterijen__
                        obj_munit5b.temp = dauwpunt_aanvoerlucht : obj_munit5b.abs_vocht = 0 : obj_munit5b.rel_vocht = 1 : obj_munit5b.ntb = 0 : obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                    End If

                ' Mode 4 copies 4b into 5b, adds waarde to the pressure, recomputes and clamps.
                Case 4
                    '------------------------------lucht fonteinwater contrcuts----neerstroom adiabate bevochtiger(toedruppelen)-------------------
                    obj_munit5a.rel_vocht = 0
                    'iter berekening van unit2b____lucht door toegevoerd water van bron water in toestel toegevoerd
                    '______________________________temp stijgt a rv stijgt en abs. vocht stijgt_  enth 2b wordt grootste dan enthalpie t2b

                    'vocht bevochtiger( zonder verhittingsbron, vochtwassing)
                    With obj_munit5b
                        ' The copied rel_vocht is cleared on the next line before berekening.
                        .temp = obj_munit4b.temp : .rel_vocht = obj_munit4b.rel_vocht : .abs_vocht = obj_munit4b.abs_vocht : .enthalpie = obj_munit4b.enthalpie
                        .luchtdruk = obj_munit4b.luchtdruk + obj_munit5b.waarde : .ntb = 0 : .rel_vocht = 0 : .berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)

                        'controleren op oversaturatie----
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 5 heat pump with 5a as the cold side, at its existing temperature, fed by
                ' 4b.
                Case 5
                    'verhitten combi oliekachel
                    With obj_munit5a
                        .abs_vocht = obj_munit4b.abs_vocht : .luchtdruk = obj_munit4b.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        'controleren op oversaturatie in unit4a_____ en aan unit4a = 5b_____
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' Power only when 4b is warmer than 5a. The cold side is qm_toev × (h5a −
                    ' h4b).
                    If obj_munit4b.temp > obj_munit5a.temp Then
                        obj_munit5a.kw = qm_toev * (obj_munit5a.enthalpie - obj_munit4b.enthalpie)

                        ' Hot side |kw| + e_kw; for kw −6 and cop 3 this gives 8.
                        obj_munit5b.e_kw = Math.Abs(obj_munit5a.kw / obj_munit5b.cop) : obj_munit5b.kw = Math.Abs(obj_munit5a.kw) + obj_munit5b.e_kw
                    Else
                        obj_munit5a.kw = 0 : obj_munit5b.e_kw = 0 : obj_munit5b.kw = 0
                    End If

                    ' The unit 5 power labels are rounded to one decimal.
                    lbl_unit5_condensor.Text = Math.Round(obj_munit5b.kw, 1) & " Kw"
                    lbl_unit5_verdamper.Text = Math.Round(obj_munit5a.kw, 1) & " Kw"
                    lbl_unit5_e_input.Text = "< E_Input : " & Math.Round(obj_munit5b.e_kw, 1) & " Kw"

                    'berekening na condensor in unit 5a= unit 5b___________
                    With obj_munit5b
                        ' When running, 5b is 5a's temperature plus the hot-side power over
                        ' qm_toev; otherwise 4b's temperature.
                        If obj_munit4b.temp > obj_munit5a.temp Then : .temp = obj_munit5a.temp + ((obj_munit5b.kw / qm_toev)) : Else : .temp = obj_munit4b.temp : End If
                        .abs_vocht = obj_munit5a.abs_vocht : .luchtdruk = obj_munit5a.luchtdruk : .ntb = 0 : .rel_vocht = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                        ' Clamps 5b onto saturation after taking 5a's moisture.
                        If .rel_vocht > 1 Then .abs_vocht = 0 : .rel_vocht = 1 : .ntb = 0 : .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                ' Mode 6 copies 4b's fields into 5b unchanged.
                Case 6
                    '------------------------------------defrost schakeld unit4 uit en met waarden x vullen----
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .temp = obj_munit4b.temp : .rel_vocht = obj_munit4b.rel_vocht : .abs_vocht = obj_munit4b.abs_vocht : .enthalpie = obj_munit4b.enthalpie : .luchtdruk = obj_munit4b.luchtdruk
                    End With
            End Select
            '----------------------------------------------------------------unit5----end warmtepomp------
        End If

        ' For every index except 8, point 8 mirrors 7b. Only temperature, humidity and enthalpy
        ' are copied, so 8's pressure keeps its earlier value. Index 8 computes point 8 in its own
        ' branch.
        If Not Cbo_wtw_k.SelectedIndex = 8 Then
            '----------------------------------------------------------------unit8-4de safer----------
            obj_munit8.temp = obj_munit7b.temp
            obj_munit8.rel_vocht = obj_munit7b.rel_vocht
            obj_munit8.abs_vocht = obj_munit7b.abs_vocht
            obj_munit8.enthalpie = obj_munit7b.enthalpie
        End If

        '----------------------------------------------------------------kop tabel------
        Lbl_UNIT1a_T.Text = Math.Round(obj_munit1a.temp, 1) & " 'C"
        ' Relative humidity is rounded to three decimals before scaling, so 0.4567 becomes 0.457
        ' and shows as 45.7 %.
        Lbl_UNIT1a_rv.Text = Math.Round(obj_munit1a.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT1a_abs.Text = Math.Round(obj_munit1a.abs_vocht, 1) & " g/kg"
        Lbl_UNIT1a_ekj.Text = Math.Round(obj_munit1a.enthalpie, 2) & " kJ"
        ' Pressure is shown as a whole number with the mB unit.
        Lbl_UNIT1a_ld.Text = Math.Round(obj_munit1a.luchtdruk, 0) & " mB"

        ' 1b is only given a temperature in index 5. In the other indices these labels show
        ' whatever 1b already holds. 1b has no pressure label.
        Lbl_UNIT1b_T.Text = Math.Round(obj_munit1b.temp, 1) & " 'C"
        Lbl_UNIT1b_rv.Text = Math.Round(obj_munit1b.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT1b_abs.Text = Math.Round(obj_munit1b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT1b_ekj.Text = Math.Round(obj_munit1b.enthalpie, 2) & " kJ"

        ' 2a is set in indices 5 to 8; in indices 0 to 4 its labels show older values.
        Lbl_UNIT2a_T.Text = Math.Round(obj_munit2a.temp, 1) & " 'C"
        Lbl_UNIT2a_rv.Text = Math.Round(obj_munit2a.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT2a_abs.Text = Math.Round(obj_munit2a.abs_vocht, 1) & " g/kg"
        Lbl_UNIT2a_ekj.Text = Math.Round(obj_munit2a.enthalpie, 2) & " kJ"
        Lbl_UNIT2a_ld.Text = Math.Round(obj_munit2a.luchtdruk, 0) & " mB"

        Lbl_UNIT2b_T.Text = Math.Round(obj_munit2b.temp, 1) & " 'C"
        Lbl_UNIT2b_rv.Text = Math.Round(obj_munit2b.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT2b_abs.Text = Math.Round(obj_munit2b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT2b_ekj.Text = Math.Round(obj_munit2b.enthalpie, 2) & " kJ"
        Lbl_UNIT2b_ld.Text = Math.Round(obj_munit2b.luchtdruk, 0) & " mB"

        ' The unit 3 labels show 3b, the outlet of unit 3.
        Lbl_UNIT3_T.Text = Math.Round(obj_munit3b.temp, 1) & " 'C"
        Lbl_UNIT3_rv.Text = Math.Round(obj_munit3b.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT3_abs.Text = Math.Round(obj_munit3b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT3_ekj.Text = Math.Round(obj_munit3b.enthalpie, 2) & " kJ"
        Lbl_UNIT3_ld.Text = Math.Round(obj_munit3b.luchtdruk, 0) & " mB"

        ' The unit 4 labels show 4b, including index 8, where 4b comes from the second exchanger.
        Lbl_UNIT4_T.Text = Math.Round(obj_munit4b.temp, 1) & " 'C"
        Lbl_UNIT4_rv.Text = Math.Round(obj_munit4b.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT4_abs.Text = Math.Round(obj_munit4b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT4_ekj.Text = Math.Round(obj_munit4b.enthalpie, 2) & " kJ"
        Lbl_UNIT4_ld.Text = Math.Round(obj_munit4b.luchtdruk, 0) & " mB"

        ' The unit 5 labels show 5b.
        Lbl_UNIT5_T.Text = Math.Round(obj_munit5b.temp, 1) & " 'C"
        Lbl_UNIT5_rv.Text = Math.Round(obj_munit5b.rel_vocht, 3) * 100 & " %"
        Lbl_UNIT5_abs.Text = Math.Round(obj_munit5b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT5_ekj.Text = Math.Round(obj_munit5b.enthalpie, 2) & " kJ"
        Lbl_UNIT5_ld.Text = Math.Round(obj_munit5b.luchtdruk, 0) & " mB"

        Lbl_UNIT6a_T.Text = Math.Round(obj_munit6a.temp, 1) & " 'C"
        ' From 6a onward, relative humidity is rounded to two decimals, so 0.4567 shows as 46 %.
        Lbl_UNIT6a_rv.Text = Math.Round(obj_munit6a.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT6a_abs.Text = Math.Round(obj_munit6a.abs_vocht, 1) & " g/kg"
        Lbl_UNIT6a_ekj.Text = Math.Round(obj_munit6a.enthalpie, 2) & " kJ"
        Lbl_UNIT6a_ld.Text = Math.Round(obj_munit6a.luchtdruk, 0) & " mB"

        ' 6b is set only in indices 5 and 6; otherwise the labels repeat older values.
        Lbl_UNIT6b_T.Text = Math.Round(obj_munit6b.temp, 1) & " 'C"
        Lbl_UNIT6b_rv.Text = Math.Round(obj_munit6b.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT6b_abs.Text = Math.Round(obj_munit6b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT6b_ekj.Text = Math.Round(obj_munit6b.enthalpie, 2) & " kJ"
        Lbl_UNIT6b_ld.Text = Math.Round(obj_munit6b.luchtdruk, 0) & " mB"

        Lbl_UNIT7a_T.Text = Math.Round(obj_munit7a.temp, 1) & " 'C"
        Lbl_UNIT7a_rv.Text = Math.Round(obj_munit7a.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT7a_abs.Text = Math.Round(obj_munit7a.abs_vocht, 1) & " g/kg"
        Lbl_UNIT7a_ekj.Text = Math.Round(obj_munit7a.enthalpie, 2) & " kJ"
        Lbl_UNIT7a_ld.Text = Math.Round(obj_munit7a.luchtdruk, 0) & " mB"

        ' 7b's pressure is not shown.
        Lbl_UNIT7b_T.Text = Math.Round(obj_munit7b.temp, 1) & " 'C"
        Lbl_UNIT7b_rv.Text = Math.Round(obj_munit7b.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT7b_abs.Text = Math.Round(obj_munit7b.abs_vocht, 1) & " g/kg"
        Lbl_UNIT7b_ekj.Text = Math.Round(obj_munit7b.enthalpie, 2) & " kJ"

        ' Point 8 shows the 7b copy, except in index 8.
        Lbl_UNIT8_T.Text = Math.Round(obj_munit8.temp, 1) & " 'C"
        Lbl_UNIT8_rv.Text = Math.Round(obj_munit8.rel_vocht, 2) * 100 & " %"
        Lbl_UNIT8_abs.Text = Math.Round(obj_munit8.abs_vocht, 1) & " g/kg"
        Lbl_UNIT8_ekj.Text = Math.Round(obj_munit8.enthalpie, 2) & " kJ"

        '-opschuiven pijltjes-----
        Select Case Cbo_wtw_k.SelectedIndex
            ' For indices 0 and 2, the arrows compare 2b with 6a: if the supply left at least as
            ' warm as the exhaust, 2 shows the cooling image and 7 the heating image, otherwise
            ' the reverse. Indices 1, 3, 6, 7 and 8 leave the images as they were.
            Case 0, 2
                If obj_munit2b.temp >= obj_munit6a.temp Then
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                Else
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                End If
            ' Index 4 always shows heating on the supply side and cooling on the exhaust side.
            Case 4
                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image
            ' Index 5 applies the same comparison as indices 0 and 2, but uses the exchanger
            ' outlet 2a in place of 2b.
            Case 5
                If obj_munit2a.temp >= obj_munit6a.temp Then
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                Else
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                End If
        End Select

    End Sub
End Class
