' Computes heat-transfer coefficients for the outer layers of a layered surface model: wind
' convection, radiation to the sky, conduction through a layer, radiation and natural convection
' across gaps, and radiation to ambient. Each function reads shared module-level values
' (temperatures, emissivities, gap widths, tilt, wind speed W, offset k) and returns a single
' coefficient. Several functions pick a published correlation by comparing a shared string setting
' against fixed names. If no name matches, the selected local keeps its initial 0, so the
' coefficient comes out 0 or is built from 0. Temperatures get k added before any radiative or
' property formula.
Imports System.Math

Module F_Prestupy_vnejsi
    '----------------------------------------
    'prestup z plochy pred 1. sklo na okoli|
    '----------------------------------------

    Public Function hpp1a()
        ' Stays 0 when PrestupHpp1a matches none of the names below, and the function then returns
        ' 0.
        Dim hpp1asurv As Single

        If PrestupHpp1a = "McAdams" Then
            ' McAdams switches form at W = 5. For example, W = 2 gives 5.3 + 3.6·2 = 12.5 from the
            ' linear branch.
            If W < 5 Then
                hpp1asurv = 5.3 + 3.6 * W
            Else
                hpp1asurv = 6.47 * W ^ 0.78
            End If
        End If

        If PrestupHpp1a = "Watmuff" Then
            hpp1asurv = 2.3 + 3 * W
        End If

        If PrestupHpp1a = "Test" Then
            hpp1asurv = 8.55 + 2.56 * W
        End If
        If PrestupHpp1a = "Kumar" Then
            hpp1asurv = 10.03 + 4.687 * W
        End If
        If PrestupHpp1a = "Sharples" Then
            hpp1asurv = 8.3 + 2.2 * W
        End If


        hpp1a = hpp1asurv


        ' Only when InstalKol2 is set does the result differ from the plain correlation value.
        If InstalKol2 = True Then

            ' Lc and Lf are not declared here, so this writes shared state. Each is 2ab/(a+b); for
            ' example La = 2 and Ha = 1 give 4/3. The coefficient is then scaled by the square
            ' root of their ratio.
            Lc = (2 * La * Ha) / (La + Ha)
            Lf = (2 * Lf1 * Lf2) / (Lf1 + Lf2)

            hpp1a = hpp1asurv * ( _
                Sqrt(Lc / Lf) _
            )
        End If

        Return hpp1a

    End Function

    '--------------------------------------
    'sdileny sal z plochy pred 1. skla    |
    '--------------------------------------
    Public Function hsp1a()

        Dim Sat As Single
        Dim PartlPres As Single
        Dim Tdew As Single
        Dim Tatm As Single

        '--------------------------
        'Vypocet hsp1a

        Sat = 611 * Exp(17.27 * (Ta / (Ta + k - 36)))
        ' fi is a percentage, so fi = 50 halves the saturation value.
        PartlPres = Sat * fi / 100
        ' fi must be above 0; at 0 the Log is -Infinity, Tdew becomes -k and the Brunt term becomes
        ' Infinity.
        Tdew = (5179.25 / (20.519 - Log((760 * PartlPres / 101325)))) - k


        ' Tatm starts at 0 and stays 0 if no model name matches. With the "EN 6946" model the sky
        ' temperature equals the air temperature Ta.
        If SalaniHsp1a = "EN 6946" Then
            Tatm = Ta
        End If

        If SalaniHsp1a = "Swinbank" Then
            Tatm = 0.0552 * ((Ta + k) ^ (1.5)) - k
        End If

        If SalaniHsp1a = "Bliss" Then
            Tatm = (Ta + k) * (0.8004 + (0.00396 * Tdew)) ^ 0.25 - k
        End If

        If SalaniHsp1a = "Berdahl, Martin" Then
            Tatm = (Ta + k) * (0.711 + (0.0056 * Tdew) + (0.000073 * (Tdew ^ 2))) ^ 0.25 - k
        End If

        If SalaniHsp1a = "Brunt" Then
            Tatm = (Ta + k) * (0.564 + (0.059 * (PartlPres ^ (-0.5)))) ^ 0.25 - k
        End If

        ' This is the linearised radiation form εσ(T1+T2)(T1²+T2²), which equals
        ' σ(T1⁴−T2⁴)/(T1−T2). The result therefore multiplies a temperature difference elsewhere.
        hsp1a = (ezp1 * SBconst * _
            (Tp1 + k + (Tatm + k)) * _
            ((Tp1 + k) ^ 2 + (Tatm + k) ^ 2) _
        )

        Return hsp1a

    End Function
    '------------------------------------
    'návrat energie pres plochy 2 a 2a  |
    '------------------------------------

    Public Function hvp1p2()

        ' This is a conduction coefficient of the glass layer: conductivity divided by thickness.
        hvp1p2 = lambda0 / dskla

        Return hvp1p2

    End Function
    '-----------------------------------------
    'Stinici sal do ovzdusi u plochy 2a     |
    '-----------------------------------------
    Public Function hsp2abs()

        Dim plocha As Single


        ' Effective emissivity of two facing parallel surfaces. For example, 0.9 and 0.9 give
        ' 1/(1.111 + 1.111 − 1) ≈ 0.818.
        plocha = 1 / (1 / ezp2 + 1 / eabsp - 1)

        Return plocha * SBconst * _
            (Tp2 + k + (Tabs + k)) * _
            ((Tp2 + k) ^ 2 + (Tabs + k) ^ 2)

    End Function


    Public Function hpp2abs()

        'hpp2abs
        Dim Cp2abs As Single
        Dim mp2abs As Single
        Dim teplotap2abs As Single
        Dim Lambdap2abs As Single
        Dim Prp2abs As Single
        Dim hcardp2abs As Single
        Dim Prpom2abs As Single
        Dim Grp2abs As Single
        Dim nusln2abs As Single
        Dim SchinkelOprav As Single
        Dim hbetap2abs As Single
        Dim Prvn As Single  'prvni cast za leve zavorce

        '-------------------------
        'Vypocet hpp2abs

        teplotap2abs = (Tp2 + Tabs) / 2
        ' All gas properties below are evaluated at the mean of the two surface temperatures.
        Cp2abs = (1010 + 0.12 * teplotap2abs)

        mp2abs = (2.27 * ((teplotap2abs + k) ^ 1.5) / (((teplotap2abs + k) + 160) * 1000))
        ' The factor 1/(1 + 0.000076/(p·1000·d/T)) tends to 1 for large p·d. It lowers the value
        ' for narrow gaps or low pressure.
        Lambdap2abs = (mp2abs * (1 / (1 + (0.000076 / (p * 1000 * dp2abs / teplotap2abs)))))
        ' This has the ideal-gas form ρ = p/(R·T) with R = 287, and p scaled by 1000.
        Prp2abs = (p * 1000) / (287 * (teplotap2abs + k))
        Prpom2abs = ((1.49 * ((teplotap2abs + k) ^ 1.5)) / (((teplotap2abs + k) + 117) * 1000000.0))
        ' Ratio of the Sutherland-type quantity above to the density-form value. It is squared in
        ' the denominator of Grp2abs.
        hcardp2abs = Prpom2abs / Prp2abs

        ' The product Grp2abs·nusln2abs is the Rayleigh-type number that every correlation below
        ' uses. Its sign follows Tabs − Tp2.
        nusln2abs = Cp2abs * Prpom2abs / Lambdap2abs
        Grp2abs = ((2 * (Tabs - Tp2) * grav * (dp2abs ^ 3)) / ((Tabs + k + (Tp2 + k)) * (hcardp2abs ^ 2)))

        'Hollend.- vertik. kanall
        If PrestupHpp2abs = "Hollands" Then

            Dim Prvd As Single  'druha cast za leve zavorce
            Dim Prtr As Single  'treti cast za leve zavorce


            ' Prvn and Prtr are clamped at 0, as the bracketed terms of the Hollands form require.
            ' Prvd is not clamped. At Grp2abs·nusln2abs·cos β = 1708, Prvn becomes exactly 0.
            Prvn = 1 - (1708 / (Grp2abs * nusln2abs * (Cos(Beta))))

            If Prvn < 0 Then
                Prvn = 0
            End If

            Prvd = 1 - ((1708 * ((Math.Sin(1.8 * Beta)) ^ 1.6)) / (Grp2abs * nusln2abs * (Math.Cos(Beta))))

            Prtr = ((Grp2abs * nusln2abs * (Math.Cos(Beta))) / 5830) ^ 0.33 - 1

            If Prtr < 0 Then
                Prtr = 0
            End If

            hbetap2abs = 1 + 1.44 * Prvn * Prvd + Prtr

        End If


        'Buchberg.
        If PrestupHpp2abs = "Buchberg" Then
            ' The Buchberg correlation uses a linear form below 2500 and a power law above it.
            If Grp2abs * nusln2abs * Cos(Beta) < 2500 Then
                Prvn = 1 - (1780 / (Grp2abs * nusln2abs * (Cos(Beta))))

                If Prvn < 0 Then
                    Prvn = 0
                End If

                hbetap2abs = 1 + 1.1446 * Prvn
            End If
            If Grp2abs * nusln2abs * Cos(Beta) > 2500 Then
                hbetap2abs = 0.157 * (Grp2abs * nusln2abs * Cos(Beta)) ^ 0.285
            End If
        End If

        'Randall
        If PrestupHpp2abs = "Randall" Then
            ' The tilt is shifted by 45° in radians before the cosine is squared.
            hbetap2abs = 0.118 * (Grp2abs * nusln2abs * (Cos(Beta - (45 * PI / 180))) ^ 2) ^ 0.29
        End If

        'Schinkel
        If PrestupHpp2abs = "Schinkel" Then
            ' Sixth-order polynomial in BetaSt. At BetaSt = 0 it reduces to 0.079985.
            SchinkelOprav = -0.0000000000040972 * BetaSt ^ 6 + 0.0000000011293 * BetaSt ^ 5 - 0.00000011747 * BetaSt ^ 4 + 0.0000056193 * BetaSt ^ 3 - 0.00011792 * BetaSt ^ 2 + 0.00063153 * BetaSt + 0.079985
            hbetap2abs = SchinkelOprav * (Grp2abs * nusln2abs) ^ (1 / 3)
        End If

        'Niemann
        If PrestupHpp2abs = "Niemann" Then
            hbetap2abs = (1 + (0.043 * (Grp2abs * nusln2abs) ^ 1.36 / (0.000041 + Grp2abs * nusln2abs)))
        End If


        If PrestupHpp2abs = "Correlation A1" Then
            Dim castzavorky As Single
            Dim Oprava As Single
            ' The coefficient is 0.1464 at BetaSt = 0 and falls as BetaSt grows. The floor at 1
            ' stops the result dropping below the conduction-only value.
            castzavorky = (0.1464 - 0.0002602 * BetaSt - 0.000002046 * BetaSt ^ 2)
            Oprava = (Grp2abs * nusln2abs) ^ 0.29
            hbetap2abs = castzavorky * Oprava
            If hbetap2abs < 1 Then
                hbetap2abs = 1
            End If
        End If


        ' hbetap2abs acts as a Nusselt number, so h = Nu·λ/d. A value of 1 gives pure conduction
        ' across the gap.
        hpp2abs = (hbetap2abs * Lambdap2abs) / dp2abs

        Return hpp2abs

    End Function

    '------------------------------------
    'stinici sal do ovzdusi u strech    |
    'celkova plocha (s)                 |
    '------------------------------------

    Public Function hsz2abs()

        Dim plocha As Single

        ' Same parallel-plate emissivity as hsp2abs, here between the insulation and the absorber.
        plocha = 1 / (1 / eizol + 1 / eabsz - 1)

        Return plocha * SBconst * _
            ((Tz2 + k) + (Tabs + k)) * _
            ((Tz2 + k) ^ 2 + (Tabs + k) ^ 2)

    End Function
    '--------------------------------------------------------------------------
    Public Function hpz2abs()

        Dim Cp22abs As Single
        Dim mp22abs As Single
        Dim teplotap22abs As Single
        Dim Lambdap22abs As Single
        Dim Prp22abs As Single
        Dim hcardp22abs As Single
        Dim Prpom22abs As Single
        Dim Grp22abs As Single
        Dim nusln22abs As Single
        Dim hbetaz2abs As Single
        Dim OprPrestup As Single

        '-------------------------
        'Vypocet hpz2abs

        teplotap22abs = (Tz2 + Tabs) / 2
        Cp22abs = (1010 + 0.12 * teplotap22abs)

        mp22abs = (2.27 * ((teplotap22abs + k) ^ 1.5) / (((teplotap22abs + k) + 160) * 1000))
        Lambdap22abs = (mp22abs * (1 / (1 + (0.000076 / (p * 1000 * dz2abs / teplotap22abs)))))
        Prp22abs = (p * 1000) / (287 * (teplotap22abs + k))
        Prpom22abs = ((1.49 * ((teplotap22abs + k) ^ 1.5)) / (((teplotap22abs + k) + 117) * 1000000.0))
        hcardp22abs = Prpom22abs / Prp22abs

        nusln22abs = (Cp22abs * Prpom22abs / Lambdap22abs)
        Grp22abs = ((2 * (Tabs - Tz2) * grav * (dz2abs ^ 3)) / ((Tabs + k + (Tz2 + k)) * (hcardp22abs ^ 2)))


        'Randall

        If PrestupHpz2abs = "Randall" Then
            ' Randall is evaluated at a fixed 45° here instead of the actual tilt. Randall,
            ' Schinkel, Yin and Correlation A1 are floored at 1, while Niemann is not.
            hbetaz2abs = 0.118 * (Grp22abs * nusln22abs * (Cos(45 * PI / 180)) ^ 2) ^ 0.29
            If hbetaz2abs < 1 Then
                hbetaz2abs = 1
            End If

        End If

        'Schinkel
        If PrestupHpz2abs = "Schinkel" Then
            hbetaz2abs = 0.062 * (Grp22abs * nusln22abs) ^ 0.33
            If hbetaz2abs < 1 Then
                hbetaz2abs = 1
            End If
        End If

        'Yin
        If PrestupHpz2abs = "Yin" Then
            ' Yin uses Grp22abs without nusln22abs, plus the aspect ratio La/dz2abs.
            hbetaz2abs = 0.21 * (Grp22abs) ^ 0.269 * (La / dz2abs) ^ (-0.131)
            If hbetaz2abs < 1 Then
                hbetaz2abs = 1
            End If
        End If


        'Niemann
        If PrestupHpz2abs = "Niemann" Then
            hbetaz2abs = (1 + (0.0236 * (Grp22abs * nusln22abs) ^ 1.393 / (0.000101 + Grp22abs * nusln22abs)))
        End If


        'Correlation A1
        If PrestupHpz2abs = "Correlation A1" Then
            hbetaz2abs = 0.1064094 * (Grp22abs * nusln22abs) ^ 0.29
            If hbetaz2abs < 1 Then
                hbetaz2abs = 1
            End If
        End If

        ' This blends the tilt in: Beta = 0 gives 1 (conduction only) and 90° gives hbetaz2abs.
        ' For example, hbetaz2abs = 3 at 30° gives 1 + 2·0.5 = 2.
        OprPrestup = 1 + (hbetaz2abs - 1) * Sin(Beta)

        hpz2abs = (OprPrestup * Lambdap22abs) / dz2abs


        Return hpz2abs

    End Function
    '------------------------------------------------
    Public Function hvz1z2()

        ' Conduction coefficient of the insulation layer.
        hvz1z2 = lambdaiz / diz

        Return hvz1z2

    End Function

    '-------------------------------------------
    'Stinici sal z plochy s cilem p1 z plochy z2 (s)
    '-------------------------------------------
    Public Function hsz1a()

        Dim plocha As Single
        ' Radiation from surface z1 to ambient at Ta, using the same linearised form as the other
        ' radiative functions.
        plocha = 1 / (1 / ez1 + 1 / estr - 1)
        Return plocha * SBconst * (Tz1 + k + (Ta + k)) * ((Tz1 + k) ^ 2 + (Ta + k) ^ 2)

    End Function

End Module
