''' <summary>
''' One state of moist air on the h-x chart, with its psychrometric calculation.
''' </summary>
Public Class cls_unit

    Public temp As Single        ' 'C
    Public rel_vocht As Single   ' fraction, 1 = saturated
    Public abs_vocht As Single   ' g water per kg dry air
    Public enthalpie As Single   ' kJ per kg dry air
    Public luchtdruk As Single   ' mbar
    Public ntb As Single         ' wet-bulb temperature, 'C
    Public dauwpunt As Single    ' 'C
    Public hoogte As Single      ' m
    Public waarde As Single
    Public cop As Single
    Public kw As Single
    Public e_kw As Single
    Public status As String

    ''' <summary>
    ''' Works out the state from pressure and temperature with rel_vocht, or, when rel_vocht is 0,
    ''' with abs_vocht. A relative humidity found from abs_vocht can come out above 1; callers test
    ''' for that. Enthalpy and wet-bulb temperature are always worked out, and Module1.dp is left
    ''' holding the dew point.
    ''' </summary>
    Public Sub berekening(ByRef luchtdruk As Single, ByRef temp As Single, ByRef rel_vocht As Single, _
                          ByRef abs_vocht As Single, ByRef ntb As Single, ByRef enthalpie As Single)
        Dim pv As Double

        If rel_vocht <> 0 Then
            pv = rel_vocht * verzadigingsdruk(temp)
            abs_vocht = 622 * pv / (luchtdruk - pv)
        Else
            pv = abs_vocht * luchtdruk / (622 + abs_vocht)
            rel_vocht = pv / verzadigingsdruk(temp)
        End If

        enthalpie = enthalpie_van(temp, abs_vocht)
        dp = dauwpunt_van(pv)

        ' Wet bulb: the temperature at which saturated air has this enthalpy, found by halving the
        ' interval between dew point and dry bulb.
        Dim laag As Double = Math.Min(dp, temp)
        Dim hoog As Double = temp
        Dim midden, pws As Double
        Dim i As Integer
        For i = 1 To 40
            midden = 0.5 * (laag + hoog)
            pws = verzadigingsdruk(midden)
            If enthalpie_van(midden, 622 * pws / (luchtdruk - pws)) > enthalpie Then
                hoog = midden
            Else
                laag = midden
            End If
        Next
        ntb = 0.5 * (laag + hoog)
    End Sub

    ' Magnus formula, in mbar: over water, and over ice below 0 'C.
    Private Shared Function verzadigingsdruk(ByVal t As Double) As Double
        If t >= 0 Then
            Return 6.112 * Math.Exp(17.62 * t / (243.12 + t))
        End If
        Return 6.112 * Math.Exp(22.46 * t / (272.62 + t))
    End Function

    ' The inverse of verzadigingsdruk: the temperature at which pv (mbar) saturates the air.
    Private Shared Function dauwpunt_van(ByVal pv As Double) As Double
        Dim l As Double = Math.Log(pv / 6.112)
        If l >= 0 Then
            Return 243.12 * l / (17.62 - l)
        End If
        Return 272.62 * l / (22.46 - l)
    End Function

    ' h = 1.006·t + x·(2500.6 + 1.864·t), x in kg/kg; Form4.Calculation.vb inverts this same formula.
    Private Shared Function enthalpie_van(ByVal t As Double, ByVal x As Double) As Double
        Return 1.006 * t + x / 1000 * (2500.6 + 1.864 * t)
    End Function

End Class
