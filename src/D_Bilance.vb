''' <summary>
''' Carries out the collector's thermal calculation through heat balances of its nodes, using
''' module-level variables shared with the property and heat-transfer routines.
''' ProstupTeplaKolektoru combines the outer, gap and inner heat-transfer coefficients into the loss
''' coefficients Up, Uz and U, then derives the surface temperatures from them. UcinnostKolektoru
''' needs U to be set first. It evaluates fluid properties, the tube-side Nusselt number (through
''' NuL or NuT), the collector efficiency factor Fscarou and the removal factor FR. From these it
''' computes Qu, eta and new Tabs and Tm values, which the next pass reads back.
''' </summary>
Module D_Bilance
    'Modul pro provádění tepelně technických výpočtů na principu energetických bilancí uzlů (kte-
    'rými jsou: a-absorbér, z-zasklení, vnějšího i vnitřního prostoru) .

    '\\\VÝPOČET PRŮBĚHŮ TEPLEROT A TEPELNÝCH TOKŮ NEPROSVĚTLENÝM KOLEKTOREM\\\

    Public Sub ProstupTeplaKolektoru()

        ' The loop index is not read. Each pass recomputes from the current module values of Tabs,
        ' Ta and the h functions.
        For i = 1 To n
            hpp1a()
            ' hpz1a holds the same value as hpp1a, so the glazing side reuses the outer
            ' coefficient of the other path.
            hpz1a = hpp1a()
            hsp1a()
            hvp1p2()
            hsp2abs()
            hpp2abs()
            hsz2abs()
            hpz2abs()
            hvz1z2()
            hsz1a()
            If InstalKol1 = True Then
                ' Outer pair, gap and inner pair are treated as resistances in series. For
                ' example, with outer sum 10, gap 5 and inner sum 10 W/m2K, Up = 1/(0.1+0.2+0.1) =
                ' 2.5.
                Up = 1 / (1 / (hsp1a() + hpp1a()) + 1 / hvp1p2() + 1 / (hsp2abs() + hpp2abs()))
                Uz = 1 / (1 / (hsz1a() + hpz1a) + 1 / hvz1z2() + 1 / (hsz2abs() + hpz2abs()))
            Else
                Up = 1 / (1 / (hsp1a() + hpp1a()) + 1 / hvp1p2() + 1 / (hsp2abs() + hpp2abs()))
                ' Without InstalKol1, the fixed resistance Rk replaces the outer surface term
                ' 1/(hsz1a+hpz1a).
                Uz = 1 / (Rk + 1 / hvz1z2() + 1 / (hsz2abs() + hpz2abs()))
            End If

            ' Uz is counted once more, scaled by Ab/Ag, and the sum is referred to area Aa. For
            ' example, Up=2, Uz=1, Ab/Ag=0.5 and Ag/Aa=1.2 give U=(2+1+0.5)*1.2=4.2.
            U = (Up + Uz + (Ab / Ag) * Uz) * Ag / Aa
            ' The flux Up*(Tabs-Ta) crosses the outer film, so the outer surface sits above Ta by
            ' that flux over the outer coefficients.
            Tp1 = Ta + (Up * (Tabs - Ta)) / (hpp1a() + hsp1a())
            Tp2 = Tabs - (Up * (Tabs - Ta)) / (hsp2abs() + hpp2abs())
            Tz1 = Ta + (Uz * (Tabs - Ta)) / (hpz1a + hsz1a())
            Tz2 = Tabs - (Uz * (Tabs - Ta)) / (hsz2abs() + hpz2abs())
        Next

    End Sub

    Public Sub UcinnostKolektoru()

        ' Tm and Tabs written at the end of a pass set the property temperatures of the next pass.
        For j = 1 To n

            '\\\Výpočet fyzikálních vlastností\\\'
            'Teploty
            TmK = Tm + 273.15
            ' Each property is evaluated twice: the w variables at Tm and the s variables at Tabs.
            ' All correlations use 273.15/T in kelvin together with Koncentrace.
            TabsK = Tabs + 273.15

            'Teplota mrznutí
            Tf = (1 - 0.06982 * Koncentrace - 0.3578 * Koncentrace ^ 2) * 273.15 - 273.15

            'Glycerol

            'Glycerol hustota
            hustotaw = 658.49825 - (54.81501 * Koncentrace) + (664.71643 * (273.15 / TmK)) + (232.72605 * Koncentrace * (273.15 / TmK)) - (322.61661 * ((273.15 / TmK) ^ 2))
            ' The glycerol values are always computed. Only an exact Latkax of "Propyleneglycol"
            ' overwrites them below, so any other value keeps glycerol.
            hustotas = 658.49825 - (54.81501 * Koncentrace) + (664.71643 * (273.15 / TabsK)) + (232.72605 * Koncentrace * (273.15 / TabsK)) - (322.61661 * ((273.15 / TabsK) ^ 2))

            'Glycerol cw
            cw = (5.36449 + 0.78863 * Koncentrace - 2.59001 * (273.15 / TmK) - 2.73187 * Koncentrace * (273.15 / TmK) + 1.43759 * ((273.15 / TmK) ^ 2)) * 1000
            cs = (5.36449 + 0.78863 * Koncentrace - 2.59001 * (273.15 / TabsK) - 2.73187 * Koncentrace * (273.15 / TabsK) + 1.43759 * ((273.15 / TabsK) ^ 2)) * 1000

            'Glycerol Lambda
            lambdaw = 0.83818 - (6881 / 5000) * Koncentrace - (38145 / 500000) * (273.15 / TmK) + (5386 / 5000) * Koncentrace * (273.15 / TmK) - (10087 / 50000) * ((273.15 / TmK) ^ 2)
            lambdas = 0.83818 - (6881 / 5000) * Koncentrace - (38145 / 500000) * (273.15 / TabsK) + (5386 / 5000) * Koncentrace * (273.15 / TabsK) - (10087 / 50000) * ((273.15 / TabsK) ^ 2)

            'Glycerol dynamická viskozita
            dynvisw = Math.Exp(-4.63024 - (107407 / 50000) * Koncentrace - (635053 / 50000) * (273.15 / TmK) + (540536 / 100000) * Koncentrace * (273.15 / TmK) + (109899 / 10000) * ((273.15 / TmK) ^ 2))
            dynviss = Math.Exp(-4.63024 - (107407 / 50000) * Koncentrace - (635053 / 50000) * (273.15 / TabsK) + (540536 / 100000) * Koncentrace * (273.15 / TabsK) + (109899 / 10000) * ((273.15 / TabsK) ^ 2))

            'Glycerol Prandtl
            Prw = Math.Exp(396951 / 100000 + (700760 / 1000000) * Koncentrace - (1298045 / 100000) * (273.15 / TmK) + (264789 / 100000) * Koncentrace * (273.15 / TmK) + (11589 / 1000) * ((273.15 / TmK) ^ 2))
            Prs = Math.Exp(396951 / 100000 + (700760 / 1000000) * Koncentrace - (1298045 / 100000) * (273.15 / TabsK) + (264789 / 100000) * Koncentrace * (273.15 / TabsK) + (11589 / 1000) * ((273.15 / TabsK) ^ 2))

            'Glycerol kinematická viskozita
            kinvisw = dynvisw / hustotaw
            ' Kinematic viscosity is dynamic viscosity over density.
            kinviss = dynviss / hustotas

            'Glycerol teplotní vodivost
            aw = kinvisw / Prw
            ' Thermal diffusivity follows from a = nu/Pr.
            aes = kinviss / Prs

            'Propylenglycol

            If Latkax = "Propyleneglycol" Then

                'Propylenglycol teplota mrznutí
                Tf = (1 - 0.03736 * Koncentrace - 0.4005 * Koncentrace ^ 2) * 273.15 - 273.15

                'Propylenglycol hustota
                hustotaw = 508.41109 - (182.4082 * Koncentrace) + (965.76507 * (273.15 / TmK)) + (280.29104 * Koncentrace * (273.15 / TmK)) - (472.2251 * ((273.15 / TmK) ^ 2))
                ' The propylene glycol branch overwrites every glycerol result, including Tf.
                hustotas = 508.41109 - (182.4082 * Koncentrace) + (965.76507 * (273.15 / TabsK)) + (280.29104 * Koncentrace * (273.15 / TabsK)) - (472.2251 * ((273.15 / TabsK) ^ 2))

                'Propylenglycol cw
                cw = (4.47642 + (60863 / 100000) * Koncentrace - (71497 / 100000) * (273.15 / TmK) - (193855 / 100000) * Koncentrace * (273.15 / TmK) + (47873 / 100000) * ((273.15 / TmK) ^ 2)) * 1000
                cs = (4.47642 + (60863 / 100000) * Koncentrace - (71497 / 100000) * (273.15 / TabsK) - (193855 / 100000) * Koncentrace * (273.15 / TabsK) + (47873 / 100000) * ((273.15 / TabsK) ^ 2)) * 1000

                'Propylenglycol Lambda 
                lambdaw = 1.18886 - (14911 / 10000) * Koncentrace - (69682 / 100000) * (273.15 / TmK) + (113633 / 100000) * Koncentrace * (273.15 / TmK) + (6735 / 100000) * ((273.15 / TmK) ^ 2)
                lambdas = 1.18886 - (14911 / 10000) * Koncentrace - (69682 / 100000) * (273.15 / TabsK) + (113633 / 100000) * Koncentrace * (273.15 / TabsK) + (6735 / 100000) * ((273.15 / TabsK) ^ 2)

                'Propylenglycol dynamická viskozita
                dynvisw = Math.Exp(-102798 / 100000 - (1003298 / 100000) * Koncentrace - (1993497 / 100000) * (273.15 / TmK) + (1465802 / 100000) * Koncentrace * (273.15 / TmK) + (14620500 / 1000000) * ((273.15 / TmK) ^ 2))
                dynviss = Math.Exp(-102798 / 100000 - (1003298 / 100000) * Koncentrace - (1993497 / 100000) * (273.15 / TabsK) + (1465802 / 100000) * Koncentrace * (273.15 / TabsK) + (14620500 / 1000000) * ((273.15 / TabsK) ^ 2))

                'Propylenglycol Prandtl
                Prw = Math.Exp(666139 / 100000 - (699440 / 100000) * Koncentrace - (1855114 / 100000) * (273.15 / TmK) + (1204640 / 100000) * Koncentrace * (273.15 / TmK) + (1447735 / 100000) * ((273.15 / TmK) ^ 2))
                Prs = Math.Exp(666139 / 100000 - (699440 / 100000) * Koncentrace - (1855114 / 100000) * (273.15 / TabsK) + (1204640 / 100000) * Koncentrace * (273.15 / TabsK) + (1447735 / 100000) * ((273.15 / TabsK) ^ 2))

                'Propylenglycol kinematická viskozita
                kinvisw = dynvisw / hustotaw
                kinviss = dynviss / hustotas

                'Propylenglycol teplotní vodivost
                aw = kinvisw / Prw
                aes = kinviss / Prs
            End If

            'Rychlost proudění, Reynolds a Nusselt
            Ww = M1 / (hustotaw * PI * di ^ 2 / 4)
            ' Ww is the mass flow M1 divided by density times the pipe cross-section; Re uses di
            ' and the bulk kinematic viscosity.
            Rew = Ww * di / kinvisw

            ' Konstx feeds NuL. For example, La/di=100, Re=1000 and Pr=10 give 0.01, which selects
            ' Shah's first branch.
            Konstx = (La / di) / (Rew * Prw)

            'Laminar & turbulent flow
            Call NuL()
            ' Both functions assign the module Nu as a side effect. The branch below calls the
            ' chosen one again, so its result is the one kept.
            Call NuT()
            ' Re exactly 2300 is treated as turbulent.
            If Rew < 2300 Then
                Nu = NuL()
                ProudeniTrubkou = "(Laminar)"
            Else
                Nu = NuT()
                ProudeniTrubkou = "(Turbulent)"
            End If

            'Koeficient přestupu tepla na straně trubky
            hi = Nu * lambdaw / di

            If TypSpoje = "Upper" Then
                ' Collector efficiency factor of the well-known tube-and-sheet form, with bond
                ' conductance cspoj and tube film hi*PI*di in series with the fin path.
                Fscarou = 1 / U / (Roztec * (1 / (U * (de + (Roztec - de) * F)) + (1 / cspoj) + (1 / (hi * PI * di))))
            ElseIf TypSpoje = "Middle" Then
                Fscarou = 1 / (1 / (((Roztec * U) / cspoj) + ((Roztec / (Roztec - de)) * F)) + (de / Roztec) + ((Roztec * U) / (PI * de * hi)))
            ElseIf TypSpoje = "Lower" Then
                ' If TypSpoje matches none of the three values, Fscarou keeps its value from the
                ' previous pass.
                Fscarou = 1 / ((Roztec * U) / (PI * de * hi) + (Roztec / (de + (Roztec - de) * F)))
            End If

            ' FR uses m and cw, not M1. The factor tends to Fscarou as m*cw grows.
            FR = (m * cw) / (Aa * U) * (1 - Math.Exp(-Aa * U * Fscarou / (cw * m)))

            '\\\VÝPOČET ÚČINNOSTI KOLEKTORU\\\

            Qu = Aa * FR * (taualfa * G - U * (Tin - Ta)) 'Použitelný tepelný výkon [W]
            ' Qu turns negative when U*(Tin-Ta) exceeds taualfa*G. G must be nonzero here and in
            ' the reduced temperatures.
            eta = Qu / (Aa * G) 'Účinnost [-]

            ' These two temperatures are read at the start of the next pass for the property
            ' evaluation.
            Tabs = Tin + Qu / Aa / (FR * U) * (1 - FR) 'Teplota absorbéru [C]
            Tm = Tin + Qu / Aa / (FR * U) * (1 - FR / Fscarou) 'Střední teplota [C]
            ' This treats Tm as the arithmetic mean of inlet and outlet; for example, Tin 20 and
            ' Tm 30 give Tout 40.
            Tout = 2 * Tm - Tin 'Teplota výstupu [C]

            Tmred = (Tm - Ta) / G 'Redukovaná střední teplota [m2.K.W-1]
            Tinred = (Tin - Ta) / G 'Redukovaná teplota vstupu [m2.K.W-1]
            Tabsred = (Tabs - Ta) / G 'Redukovaná teplota absorbéru [m2.K.W-1]

        Next

    End Sub

End Module
