Imports System.IO

''' <summary>
''' The jobs of Form4, driven through its own controls and handlers as the program builds it.
''' </summary>
Public Class Form4Tests

    <Fact>
    Sub Hoogte_geeft_de_luchtdruk_en_de_buitenlucht_in_de_labels()
        Using f = NieuwForm4()
            ' Read before the altitude changes, so the comparison below is against the starting
            ' pressure.
            Dim vocht_op_zeeniveau As Single = obj_buiten.abs_vocht
            ' The expected values fix the mapping used: 960 m of altitude gives 913 mbar, and that
            ' figure must appear in the pressure label, the altitude label and the window title.
            f.hsb_mb_ld.Value = 960
            Roep(f, "hsb_mb_ld_Scroll")

            Assert.Equal(913.0F, obj_buiten.luchtdruk)
            Assert.Equal("913 mB", f.lbl_mbUNIT_ld.Text)
            Assert.Contains("960", f.lbl_mbUNIT_hoogte.Text)
            Assert.Contains("913 mBar", f.Text)
            ' Lower pressure holds more moisture at the same temperature and relative humidity.
            Assert.True(obj_buiten.abs_vocht > vocht_op_zeeniveau)
            Assert.Equal(Math.Round(obj_buiten.abs_vocht, 1) & " g/kg", f.lbl_mbUNIT_abs.Text)
            ' The relative humidity label stays at 50 %, so a pressure change keeps rel_vocht and
            ' recomputes abs_vocht from it.
            Assert.Equal("50 %", f.lbl_mbUNIT_rv.Text)
            ' The outdoor air's own wet-bulb temperature, between freezing and its dry bulb.
            Assert.InRange(obj_buiten.ntb, 0.1F, obj_buiten.temp)
        End Using
    End Sub

    <Fact>
    Sub Kleppen_verdelen_de_toevoer_over_recirculatie_en_buitenlucht()
        Using f = NieuwForm4()
            ' A flap value of 20 sends 0.2 kg/s to recirculation and 0.8 kg/s each to outdoor and
            ' exhaust air, with the servo label showing the outdoor share of 80%.
            f.hsb_kleppen.Value = 20
            Roep(f, "hsb_kleppen_Scroll")

            Assert.Equal("0.2 kg/s", f.lbl_qm_rec.Text)
            ' The exact strings are compared, including the space in "kg /s" that the
            ' recirculation label lacks.
            Assert.Equal("0.8 kg /s", f.lbl_qm_buit.Text)
            Assert.Equal("0.8 kg /s", f.lbl_qm_afv.Text)
            Assert.Equal("80%", f.lbl_klep_servo.Text)
            ' Val reads only the leading number, so 0.2 + 0.8 = 1.0 must equal hsb_flow.Value /
            ' 10; the flow slider therefore starts at 10.
            Assert.Equal(f.hsb_flow.Value / 10, Val(f.lbl_qm_rec.Text) + Val(f.lbl_qm_buit.Text), 5)
        End Using
    End Sub

    <Fact>
    Sub Ruimteluchtschuiven_veranderen_unit6a_en_de_berekening()
        Using f = NieuwForm4()
            ' The first tick gives a baseline exhaust temperature 7a from the starting room air.
            Roep(f, "Timer1_Tick")
            Dim temp_7a As Single = f.obj_munit7a.temp
            ' Room sliders are in tenths of a degree and in percent: 220 becomes 22.0 'C and 70
            ' becomes 0.7.
            f.hsb_unit6_t.Value = 220
            f.hsb_unit6_rv.Value = 70
            Roep(f, "hsb_unit6_Scroll")

            Assert.Equal(22.0F, f.obj_munit6a.temp)
            Assert.Equal(0.7F, f.obj_munit6a.rel_vocht)
            Assert.Equal("22 'C", f.Lbl_UNIT6a_T.Text)
            Assert.Equal(Math.Round(f.obj_munit6a.abs_vocht, 2) & " g/kg ", f.Lbl_UNIT6a_abs.Text)
            ' Only after another Timer1_Tick is 7a compared again; a warmer and wetter room must
            ' give warmer exhaust.
            Roep(f, "Timer1_Tick")
            Assert.True(f.obj_munit7a.temp > temp_7a)
        End Using
    End Sub

    <Fact>
    Sub Elk_wtw_type_rekent_en_toont_zijn_eigen_plaatje()
        Using f = NieuwForm4()
            ' The index of Cbo_wtw_k selects the picture; types 4 to 7 all use warmtepomp_3.
            Dim plaatjes() As PictureBox = {f.twincoil, f.kruisstroomwisselaar, f.warmtewiel, f.kantherm,
                f.warmtepomp_3, f.warmtepomp_3, f.warmtepomp_3, f.warmtepomp_3, f.evmelor}
            ' The loop counts down, so it ends on type 0, the twincoil, whose results the final
            ' asserts read.
            For i = 8 To 0 Step -1
                f.Cbo_wtw_k.SelectedIndex = i
                Roep(f, "Timer1_Tick")
                Roep(f, "Timer2_Tick")
                Assert.True(plaatjes(i).Visible, "type " & i)
            Next

            ' Type 0, the twincoil: 2b = 1a + (6a - 1a) x efficiency while it stays unsaturated.
            Assert.True(f.obj_munit2b.rel_vocht < 1)
            ' The factor 0.4 means the efficiency slider starts at 40 %; for example 1a at 10 'C
            ' and 6a at 20 'C give 2b at 14 'C.
            Assert.Equal(f.obj_munit1a.temp + (f.obj_munit6a.temp - f.obj_munit1a.temp) * 0.4, f.obj_munit2b.temp, 3)
        End Using
    End Sub

    <Fact>
    Sub Wtw_instellingen_rendement_en_cop()
        Using f = NieuwForm4()
            ' A slider value of 70 is taken as an efficiency of 0.7.
            f.Hsb_wtw_w.Value = 70
            Roep(f, "Hsb_wtw_w_Scroll")
            Roep(f, "Timer1_Tick")
            Assert.Equal(f.obj_munit1a.temp + (f.obj_munit6a.temp - f.obj_munit1a.temp) * 0.7, f.obj_munit2b.temp, 3)

            ' Type 4 is a heat pump layout; a cop slider value of 40 means a cop of 4.
            f.Cbo_wtw_k.SelectedIndex = 4
            f.Hsb_wtw_w_cop.Value = 40
            Roep(f, "Hsb_wtw_w_cop_Scroll")
            Roep(f, "Timer1_Tick")
            Roep(f, "Timer1_Tick")
            ' Abs makes the check hold whatever sign obj_wtw_a.kw carries for the heat taken out.
            Dim verdamper As Single = Math.Abs(f.obj_wtw_a.kw)
            Assert.True(verdamper > 0)
            Assert.Equal(verdamper / 4, f.obj_wtw_b.e_kw, 3)
            ' For example, an 8 kW evaporator at cop 4 needs 2 kW of electricity, and the
            ' condenser then gives 10 kW.
            Assert.Equal(verdamper + verdamper / 4, f.obj_wtw_b.kw, 3)
        End Using
    End Sub

    ' Humid room air; unit 3 heats by 2 K, unit 4 adds 5 g/kg of steam, unit 5 cools by 4 K.
    Private Function Units_verwarmen_bevochtigen_koelen() As Form4
        Dim f = NieuwForm4()
        f.hsb_unit6_rv.Value = 80
        Roep(f, "hsb_unit6_Scroll")
        ' Index 2 of unit 4 is the choice under which a slider value of 50 adds 5 g/kg.
        f.Cbo_unit4.SelectedIndex = 2
        f.hsb_unit4_w.Value = 50
        Roep(f, "hsb_unit4_w_Scroll")
        f.Cbo_unit5.SelectedIndex = 0
        ' A negative slider value cools, in tenths of a kelvin, so -40 is 4 K.
        f.hsb_unit5_w.Value = -40
        Roep(f, "hsb_unit5_w_Scroll")
        ' One tick runs the calculation; the caller owns the returned form and disposes it through
        ' Using.
        Roep(f, "Timer1_Tick")
        Return f
    End Function

    <Fact>
    Sub Units_3_4_en_5_passen_hun_instelling_toe()
        Using f = Units_verwarmen_bevochtigen_koelen()
            Assert.Equal(f.obj_munit2b.temp + 2, f.obj_munit3b.temp, 3)
            ' Heating alone must leave the moisture content unchanged.
            Assert.Equal(f.obj_munit2b.abs_vocht, f.obj_munit3b.abs_vocht, 3)
            Assert.Equal(f.obj_munit3b.abs_vocht + 5, f.obj_munit4b.abs_vocht, 3)
            ' Cooling below the dew point ends on the saturation line.
            Assert.Equal(f.obj_munit4b.temp - 4, f.obj_munit5b.temp, 3)
            ' rel_vocht is expected to be exactly 1.0, and the water lost is the difference in
            ' abs_vocht.
            Assert.Equal(1.0F, f.obj_munit5b.rel_vocht)
            Assert.True(f.obj_munit5b.abs_vocht < f.obj_munit4b.abs_vocht)
        End Using
    End Sub

    <Fact>
    Sub Condensatie_in_de_koeler_toont_de_markering_en_het_totaal()
        Using f = Units_verwarmen_bevochtigen_koelen()
            ' Two display ticks are run before the marker and labels are read.
            Roep(f, "Timer2_Tick")
            Roep(f, "Timer2_Tick")
            Assert.True(f.pbx_munit5_c.Visible)
            ' The label is the drop from 4b to 5b, rounded to two decimals and followed by "
            ' g/kg".
            Assert.Equal(Math.Round(f.obj_munit4b.abs_vocht - f.obj_munit5b.abs_vocht, 2) & " g/kg", f.Lbl_UNIT5_Con.Text)
            Assert.True(Val(f.Lbl_UNITs_Con.Text) > 0)
        End Using
    End Sub

    ' Humid room air condenses in the exhaust of the heat wheel; after drying it and changing the
    ' layout, no condensation is left in the total or returned to the supply air.
    <Fact>
    Sub Afgevoerde_en_teruggevoerde_condensatie_verdwijnen_met_de_markering()
        Using f = NieuwForm4()
            ' Index 2 is the heat wheel; at 95 % humidity its exhaust side condenses.
            f.Cbo_wtw_k.SelectedIndex = 2
            f.hsb_unit6_rv.Value = 95
            Roep(f, "hsb_unit6_Scroll")
            Roep(f, "Timer1_Tick")
            Roep(f, "Timer2_Tick")
            Roep(f, "Timer2_Tick")
            Assert.True(f.pbx_munit7b_c.Visible)
            Assert.True(Val(f.Lbl_UNIT7b_Con.Text) > 0)

            f.hsb_unit6_rv.Value = 30
            Roep(f, "hsb_unit6_Scroll")
            ' Drier room air and a switch to type 3 must leave no condensate anywhere.
            f.Cbo_wtw_k.SelectedIndex = 3
            Roep(f, "Timer1_Tick")
            Roep(f, "Timer2_Tick")
            ' The total label must become empty rather than show zero.
            Assert.Equal("", f.Lbl_UNITs_Con.Text)
            Roep(f, "Timer1_Tick")
            ' Compared exactly, not within a tolerance: after a further tick the supply air 2b
            ' gets no moisture back beyond that of 1a.
            Assert.Equal(f.obj_munit1a.abs_vocht, f.obj_munit2b.abs_vocht)
        End Using
    End Sub

    <Fact>
    Sub Schalen_houdt_de_breedte_van_de_units()
        Using f = NieuwForm4()
            f.Width = 1000
            Roep(f, "Timer2_Tick")
            ' The widths follow munits.Width rounded by CInt; for example 880 px gives 55 for
            ' fra_unit3 and 80 for munit3 and fra_room.
            Assert.Equal(CInt(f.munits.Width / 16), f.fra_unit3.Width)
            Assert.Equal(CInt(f.munits.Width / 11), f.munit3.Width)
            Assert.Equal(CInt(f.munits.Width / 11), f.fra_room.Width)
        End Using
    End Sub

    ' Each layout is placed right after another layout moved the frames it builds on.
    <Fact>
    Sub Opstellingen_plaatsen_units_na_een_andere_opstelling()
        Using f = NieuwForm4()
            ' Type 6 is chosen first so that type 1 is laid out starting from frames that another
            ' layout has moved.
            f.Cbo_wtw_k.SelectedIndex = 6
            f.Cbo_wtw_k.SelectedIndex = 1
            ' Type 1 puts 2b 16 px to the left of munit3.
            Assert.Equal(f.munit3.Left - f.fra_unit2b.Width - 16, f.fra_unit2b.Left)

            f.Cbo_wtw_k.SelectedIndex = 0
            ' With type 0, 7a sits 4 px to the right of 7b, and the condensate marker and its
            ' label hang below 7b's left edge.
            Assert.Equal(f.fra_unit7b.Left + f.fra_unit7b.Width + 4, f.fra_unit7a.Left)
            Assert.Equal(f.fra_unit7b.Left, f.pbx_munit7b_c.Left)
            Assert.Equal(f.fra_unit7b.Bottom, f.pbx_munit7b_c.Top)
            Assert.Equal(f.pbx_munit7b_c.Left, f.Lbl_UNIT7b_Con.Left)

            f.Cbo_wtw_k.SelectedIndex = 8
            ' Type 8 stacks 2b at the same left edge as 2a.
            Assert.Equal(f.fra_unit2a.Left, f.fra_unit2b.Left)
        End Using
    End Sub

    <Fact>
    Sub Info_opent_het_venster_van_het_gekozen_type()
        Using f = NieuwForm4()
            ' Types 4 and 7 both open info_warmtepomp, and type 8 opens Info_hemmes.
            For Each keuze In {New With {.i = 1, .t = GetType(info_kruisstroomwisselaar)}, New With {.i = 8, .t = GetType(Info_hemmes)},
                               New With {.i = 4, .t = GetType(info_warmtepomp)}, New With {.i = 7, .t = GetType(info_warmtepomp)}}
                f.Cbo_wtw_k.SelectedIndex = keuze.i
                f.Info.PerformClick()
                ' The window opened last is the last entry of Application.OpenForms.
                Dim scherm As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                Assert.IsType(keuze.t, scherm)
                Assert.True(scherm.Visible)
                ' Closing it makes the next window opened the last entry again.
                scherm.Close()
            Next
        End Using
    End Sub

    <Fact>
    Sub Print_screen_drukt_het_venster_af_als_pdf()
        ' The test expects the default printer to write PDF files into the PDF folder of the user
        ' profile; files are counted first so that only a new one passes.
        Dim map As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim voor As Integer = If(Directory.Exists(map), Directory.GetFiles(map, "*.pdf").Length, 0)
        Dim beeld As Bitmap = Nothing
        Using f = NieuwForm4()
            ' The private field memoryImage is read by reflection at PrintPage, when the captured
            ' screen image is in place.
            AddHandler f.PrintDocument1.PrintPage, Sub(s, e) beeld = f.GetType().GetField("memoryImage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
            ' Lets the form paint first, so that the capture is not blank.
            Application.DoEvents()
            f.Btn_print_screen.PerformClick()
            Assert.NotNull(beeld)
            Assert.Equal(f.Size, beeld.Size)
            Dim kleuren As New HashSet(Of Integer)
            ' Sampling every 20 px and finding more than two colours shows that the image holds
            ' drawn content.
            For x = 0 To beeld.Width - 1 Step 20
                For y = 0 To beeld.Height - 1 Step 20
                    kleuren.Add(beeld.GetPixel(x, y).ToArgb())
                Next
            Next
            Assert.True(kleuren.Count > 2)
        End Using
        ' The file can appear after PerformClick returns, so the folder is polled every 250 ms for
        ' up to 60 seconds.
        Dim tot As Date = Now.AddSeconds(60)
        Do Until Now > tot OrElse (Directory.Exists(map) AndAlso Directory.GetFiles(map, "*.pdf").Length > voor)
            Threading.Thread.Sleep(250)
        Loop
        Assert.True(Directory.GetFiles(map, "*.pdf").Length > voor)
    End Sub

End Class
