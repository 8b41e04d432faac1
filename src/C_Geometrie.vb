' Computes the collector's areas, depth, side area, tube pitch and tube length from the shared
' dimensions, then the per-tube mass flow and the joint conductance. Prutok reads Aa, so Geometrie
' must run before it.
Imports System.Math
Module C_Geometrie
    Sub Geometrie()
        Aa = La * Ha
        Ag = Lg * Hg

        If Aa > Ag Then MsgBox("Aperture area Aa is larger than gross area Ag!", MsgBoxStyle.Exclamation)
        Aaprint = Round(Aa, 2)
        Agprint = Round(Ag, 2)

        Bc = dp2abs + dz2abs + dabs + diz + dskla
        Bcprint = Round(Bc, 2)

        Ab = Lg * Bc * 2 + Hg * Bc * 2 'Plocha bocnich stran kolektoru 
        Abprint = Round(Ab, 2)

        ' Tube pitch, for example Ha 1 with nt 10 gives 0.1.
        Roztec = Ha / nt
        Ltrubek = La
    End Sub

    Sub Prutok()
        'Prutok kolektoru
        m = Aa * malem
        M1 = m / nt
        taualfa = taun * alfaAbs
    End Sub

    Sub Cspoje()
        'Tepelna vodivost spoje
        cspoj = Lambdaspoje * Sspoje / Tspoje
    End Sub
 
End Module
