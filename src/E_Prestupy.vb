''' <summary>
''' Computes the tube-side Nusselt number from the correlation named in Lamproudeni (laminar) or
''' Turbproudeni (turbulent). Both functions assign the module Nu and also return it. When no name
''' matches, Nu keeps its previous value. They read Konstx, Rew, Prw, di, La and the viscosities,
''' which UcinnostKolektoru sets beforehand.
''' </summary>
Module E_Prestupy
    '\\\VÝPOČET PŘESTUPOVÝCH VZTAHŮ\\\
    Public Function NuL()
        If Lamproudeni = "Shah" Then
            'Shah
            If Konstx <= 0.03 Then
                ' Shah switches at Konstx 0.03: below it Nu grows as Konstx^(-1/3), above it Nu
                ' approaches 4.364.
                Nu = 1.953 * (Konstx) ^ (-1 / 3)
            Else
                Nu = 4.364 + (0.0722 / Konstx)
            End If

        ElseIf Lamproudeni = "Hausen" Then
            'Hausen
            Nu = 3.66 + ((0.0688 * (di / La) * Rew * Prw) / (1 + 0.04 * ((di / La) * Rew * Prw) ^ (2 / 3)))

        ElseIf Lamproudeni = "Kreith-Kays" Then
            'Kreith-Kays
            Nu = (1 / (4 * Konstx)) * (Math.Log(1 / (1 - 2.654 * (Konstx ^ 0.5) * (Prw) ^ (-1 * 0.167))))

        ElseIf Lamproudeni = "Churchil-Ozoe" Then
            'Churchil-Ozoe
            Nu = (1.2732 * ((4 / PI * Konstx) ^ (-0.5))) / ((1 + (Prw / 0.0468) ^ (2 / 3)) ^ (0.25))

        ElseIf Lamproudeni = "Sieder-Tate" Then
            'Sieder-Tate
            Nu = 1.86 * ((Rew * Prw / (La / di)) ^ 0.33) * ((dynvisw / dynviss) ^ 0.14)
        End If

        ' Kreith-Kays needs 2.654*sqrt(Konstx)*Prw^-0.167 below 1 for the logarithm to be defined.
        Return Nu
    End Function
    Public Function NuT()
        ' In Gnielinski, Rew^0.87 exceeds 280 only above about Re 650. UcinnostKolektoru calls
        ' this function only from Re 2300 upward.
        If Turbproudeni = "Colburn" Then
            'Colburn
            Nu = 0.023 * Rew ^ 0.8 * Prw ^ (1 / 3)
        ElseIf Turbproudeni = "Dittus-Boelter" Then
            'Dittus-Boelter
            Nu = 0.023 * Rew ^ 0.8 * Prw ^ 0.4
        ElseIf Turbproudeni = "Sieder-Tate" Then
            'Sieder-Tate 
            Nu = 0.027 * Rew ^ 0.8 * Prw ^ (1 / 3) * (dynvisw / dynviss) ^ 0.14
        ElseIf Turbproudeni = "Gnielinski" Then
            'Gnielinski 
            Nu = 0.012 * (Rew ^ 0.87 - 280) * Prw ^ 0.4
        ElseIf Turbproudeni = "Hausen" Then
            'Hausen 
            Nu = 0.037 * (1 + (di / La) ^ (2 / 3)) * (Rew ^ 0.75 - 180) * Prw ^ 0.42 * (dynvisw / dynviss) ^ 0.14
        ElseIf Turbproudeni = "Jacob" Then
            'Jacob 
            Nu = 0.036 * Rew ^ 0.8 * Prw ^ 0.33 * (dynvisw / dynviss) ^ 0.14 * (di / La) ^ (1 / 18)
        End If
        Return Nu
    End Function

End Module
