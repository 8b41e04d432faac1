''' <summary>The rules the calculation rests on, each where a fault in it would show.</summary>
Public Class PravidlaTests

    ''' <summary>
    ''' Selects the calculation tab, picks the RdbVypocet1 mode and clicks compute on the same
    ''' window it returns, so inputs set between calls carry into the next run and calls can chain.
    ''' </summary>
    Private Function Vypocti(ByVal okno As Kolektor) As Kolektor
        okno.TabControl1.SelectedTab = okno.TabPage4
        okno.RdbVypocet1.Checked = True
        okno.btnVypocet.PerformClick()
        Return okno
    End Function

    <Fact>
    Public Sub ProudeniTrubkou_LaminarniATurbulentniVetev()
        Dim okno = Vypocti(Spust())
        Assert.Equal("(Laminar)", okno.LblProudeniTrubkou.Text)
        Dim hiShah = okno.Txthi.Text
        okno.CmbTurb.Text = "Dittus-Boelter"
        ' While the flow is laminar, changing the turbulent correlation must leave hi unchanged,
        ' and changing the laminar one to Hausen must alter it.
        Assert.Equal(hiShah, Vypocti(okno).Txthi.Text)
        okno.CmbLam.Text = "Hausen"
        Assert.NotEqual(hiShah, Vypocti(okno).Txthi.Text)

        ' Raising Txtmalem to 0.3 turns the flow turbulent, and the same branch checks are then
        ' mirrored.
        okno.Txtmalem.Text = "0.3"
        Assert.Equal("(Turbulent)", Vypocti(okno).LblProudeniTrubkou.Text)
        Dim hiDittus = okno.Txthi.Text
        okno.CmbLam.Text = "Shah"
        Assert.Equal(hiDittus, Vypocti(okno).Txthi.Text)
        okno.CmbTurb.Text = "Colburn"
        Assert.NotEqual(hiDittus, Vypocti(okno).Txthi.Text)
        ' The turbulent hi, taken at Txtmalem 0.3, must exceed the laminar Shah value taken at the
        ' defaults.
        Assert.True(CSng(hiDittus) > CSng(hiShah))
    End Sub

    <Fact>
    Public Sub Kapalina_BodTuhnutiPodleLatky()
        Dim okno = Spust()
        ' Before any change, TxtTtuh reads 0, checked to three decimals.
        Assert.Equal(0, CSng(Vypocti(okno).TxtTtuh.Text), 3)
        okno.CmbLatkaX.Text = "Propyleneglycol"
        okno.TxtPomerX.Text = "40"
        ' At 40 % the ratio enters as 0.4 and its square as 0.16: (1 - 0.014944 - 0.06408) ×
        ' 273.15 - 273.15 ≈ -21.59 °C.
        Assert.Equal((1 - 0.03736 * 0.4 - 0.4005 * 0.16) * 273.15 - 273.15, CSng(Vypocti(okno).TxtTtuh.Text), 2)
        Dim fPropylen = okno.TxtFscarou.Text
        okno.CmbLatkaX.Text = "Ethyleneglycol"
        ' At the same 40 %, Ethyleneglycol gives (1 - 0.027928 - 0.057248) × 273.15 - 273.15 ≈
        ' -23.27 °C.
        Assert.Equal((1 - 0.06982 * 0.4 - 0.3578 * 0.16) * 273.15 - 273.15, CSng(Vypocti(okno).TxtTtuh.Text), 2)
        ' Changing the fluid must also change TxtFscarou, so the choice reaches more than TxtTtuh.
        Assert.NotEqual(fPropylen, okno.TxtFscarou.Text)
    End Sub

    <Fact>
    Public Sub TypSpoje_MeniUcinnostZebra()
        Dim okno = Spust()
        Dim hodnoty As New List(Of Single)
        ' Each CmbTypSpoje setting, applied in turn to one window, must give a TxtFscarou between
        ' 0.01 and 1 that stays above TxtFR.
        For Each spoj In {"Upper", "Middle", "Lower"}
            okno.CmbTypSpoje.Text = spoj
            hodnoty.Add(CSng(Vypocti(okno).TxtFscarou.Text))
            Assert.InRange(hodnoty.Last(), 0.01, 1)
            Assert.True(CSng(okno.TxtFR.Text) < hodnoty.Last())
        Next
        ' Three distinct values prove that every setting changes the result, because any two equal
        ' values would leave fewer.
        Assert.Equal(3, hodnoty.Distinct().Count())
    End Sub

    <Fact>
    Public Sub VnejsiPrestup_VitrAZabudovani()
        Dim okno = Vypocti(Spust())
        ' The default form gives 5.3 + 3.6 × 4 = 19.7.
        Assert.Equal(5.3 + 3.6 * 4, CSng(okno.Txthpp1a.Text), 3)
        okno.Txtw.Text = "6"
        ' At Txtw 6 the expected value follows 6.47 × 6^0.78 ≈ 26.18 instead.
        Assert.Equal(6.47 * 6 ^ 0.78, CSng(Vypocti(okno).Txthpp1a.Text), 3)
        ' TxtFR of the standalone case is kept so the test can show that building in changes it.
        Dim frSamostatny = okno.TxtFR.Text

        ' Built into the envelope, the coefficient scales by Sqrt(Lc / Lf), with Lc = 4/3 from
        ' La 2 and Ha 1, and Lf = 1.6 from Lf1 4 and Lf2 1.
        okno.TabControl1.SelectedTab = okno.TabPage1
        okno.Option2.Checked = True
        okno.TxtLf1.Text = "4"
        ' 26.18 × Sqrt(0.8333) ≈ 23.90.
        Assert.Equal(6.47 * 6 ^ 0.78 * Math.Sqrt((4 / 3) / 1.6), CSng(Vypocti(okno).Txthpp1a.Text), 3)
        Assert.NotEqual(frSamostatny, okno.TxtFR.Text)
    End Sub

    <Fact>
    Public Sub SalaniNaOblohu_TeplotaOblohyPodleModelu()
        ' Ta 20 °C and 50 % humidity put the dew point at 9.15 °C; each model's sky temperature,
        ' in kelvin, enters the radiative coefficient from the glazing.
        Dim okno = Spust()
        ' Each pair holds a CmbHsp1a entry and the sky temperature expected for it in kelvin; for
        ' example, Swinbank gives 0.0552 × 293.15^1.5 ≈ 277.1 K.
        For Each model In {("Swinbank", 0.0552 * 293.15 ^ 1.5),
                           ("Bliss", 293.15 * (0.8004 + 0.00396 * 9.15) ^ 0.25),
                           ("Berdahl, Martin", 293.15 * (0.711 + 0.0056 * 9.15 + 0.000073 * 9.15 ^ 2) ^ 0.25)}
            okno.CmbHsp1a.Text = model.Item1
            ' TxtTp1 is shown in °C, so 273.15 is added to match the kelvin sky temperatures.
            Dim tp1 = CSng(Vypocti(okno).TxtTp1.Text) + 273.15
            ' ezp1 and SBconst come from the program rather than the test, so the check follows
            ' its own formula to two decimals.
            Assert.Equal(ezp1 * SBconst * (tp1 + model.Item2) * (tp1 ^ 2 + model.Item2 ^ 2), CSng(okno.Txthsp1a.Text), 2)
        Next
    End Sub

    <Fact>
    Public Sub Geometrie_VetsiAperturaJenVaruje()
        Dim okno = Spust()
        okno.TxtLa.Text = "3"
        ' La 3 raises exactly one warning, yet the value is kept: Aa becomes 3 and TxtM 0.06, in
        ' line with 2 giving 0.04 and 2.5 giving 0.05 in UlohyTests.
        Assert.Equal({"Aperture area Aa is larger than gross area Ag!"}, Zpravy)
        Assert.Equal("3", okno.TxtAa.Text)
        Assert.Equal("0.06", okno.TxtM.Text)
    End Sub
End Class
