''' <summary>
''' The rules of cls_unit.berekening that every air point of Form4 rests on.
''' </summary>
Public Class BerekeningTests

    ' Works a state out as Form4.Calculation.vb does: the field to be found is passed as 0.
    Private Function Lucht(ByVal temp As Single, ByVal rel_vocht As Single, Optional ByVal abs_vocht As Single = 0) As cls_unit
        ' The pressure is fixed at 1013 mbar, so every expected value is a sea-level value;
        ' passing 0 for rel_vocht makes berekening derive it from abs_vocht.
        Dim u As New cls_unit With {.temp = temp, .rel_vocht = rel_vocht, .abs_vocht = abs_vocht, .luchtdruk = 1013}
        u.berekening(u.luchtdruk, u.temp, u.rel_vocht, u.abs_vocht, u.ntb, u.enthalpie)
        ' berekening leaves the dew point only in Module1.dp, so it is copied to the unit before
        ' the next call overwrites it.
        u.dauwpunt = dp
        Return u
    End Function

    <Fact>
    Sub Waarden_volgen_de_hx_tabel_boven_water_en_ijs()
        Dim u = Lucht(20, 0.5)
        Assert.InRange(u.abs_vocht, 7.2, 7.35)
        Assert.InRange(u.enthalpie, 38.3, 38.7)
        ' At -10 'C, verzadigingsdruk takes its over-ice branch.
        Assert.InRange(Lucht(-10, 1).abs_vocht, 1.55, 1.65)
    End Sub

    <Fact>
    Sub Vocht_uit_rel_vocht_en_terug_geeft_dezelfde_toestand()
        Dim u = Lucht(15, 0.6)
        Dim terug = Lucht(15, 0, u.abs_vocht)
        Assert.Equal(0.6, terug.rel_vocht, 4)
        Assert.Equal(u.enthalpie, terug.enthalpie, 3)
        Assert.Equal(u.dauwpunt, terug.dauwpunt, 3)
    End Sub

    <Fact>
    Sub Oververzadigd_vocht_geeft_rel_vocht_boven_1()
        ' At 10 'C, saturated air holds about 7.6 g/kg, so 12 g/kg gives about 1.57; berekening
        ' does not clip rel_vocht.
        Assert.True(Lucht(10, 0, 12).rel_vocht > 1.5)
    End Sub

    <Fact>
    Sub Enthalpie_past_bij_de_omkering_in_Form4()
        Dim u = Lucht(18, 0.4)
        ' Solves h = 1.006·t + x·(2500.6 + 1.864·t) for t as Form4 does; it must give back the 18
        ' 'C put in.
        Dim t As Double = (u.enthalpie - (u.abs_vocht / 1000) * 2500.6) / (1.006 + (u.abs_vocht / 1000) * 1.864)
        Assert.Equal(18, t, 3)
    End Sub

    <Fact>
    Sub Dauwpunt_is_de_temperatuur_waarbij_het_vocht_verzadigt()
        For Each u In {Lucht(20, 0.5), Lucht(5, 0.3)}
            Assert.Equal(u.abs_vocht, Lucht(u.dauwpunt, 1).abs_vocht, 3)
        Next
        ' 5 'C at 30% gives a vapour pressure under 6.112 mbar, so the ice branches of both the
        ' saturation and the dew-point formulas are tested.
        Assert.True(Lucht(5, 0.3).dauwpunt < 0)
    End Sub

    <Fact>
    Sub Natte_bol_ligt_tussen_dauwpunt_en_droge_bol()
        Dim u = Lucht(25, 0.4)
        Assert.InRange(u.ntb, u.dauwpunt + 1, u.temp - 1)
        ' Saturated air has dp equal to temp, so the bisection interval starts with no width and
        ' the wet bulb equals the dry bulb.
        Assert.Equal(12, Lucht(12, 1).ntb, 3)
    End Sub

End Class
