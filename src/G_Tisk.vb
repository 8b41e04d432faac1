' Draws a one-page printout of the collector calculation inputs whenever a PrintDocument raises
' its PrintPage event: a logo and title line, a rule, then titled sections of label, value and
' unit triples. Every value is read at print time from shared variables, so they must hold the
' current inputs before printing or a preview starts. The layout is fixed: left rows put label,
' value and unit at x 50, 310 and 350, right rows at 430, 690 and 720, and rows step down 20
' units. Fonts are created on each call and disposed at the end, and the page never asks for a
' successor.
Imports System.Drawing.Printing

Module G_Tisk
    ''' <summary>
    ''' The signature fits PrintPageEventHandler, so this is attached to a PrintDocument's PrintPage
    ''' event. Each call rebuilds the whole page, so the preview and the real print show the same
    ''' current values.
    ''' </summary>
    Public Sub PrintText(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Font sizes are in points and do not change with page units. fn1 is used for every label,
        ' value and unit, fn1b only for the subtitle, and fn2 for the title and the section
        ' headings.
        Dim fn1, fn1b, fn2 As Font
        fn1 = New Font("Arial", 10, FontStyle.Regular)
        fn1b = New Font("Arial", 10, FontStyle.Bold)
        fn2 = New Font("Arial", 12, FontStyle.Bold)
        Dim fLogo As New Font("Comic Sans MS", 14, FontStyle.Italic)
        ' The coordinates below are in the printing Graphics' default page unit of 1/100 inch, so
        ' 770 is 7.7 inches. The Mono check uses And, not AndAlso, so the CType to PrintDocument
        ' runs on every platform, and any other sender throws InvalidCastException. Under the
        ' 72/100 scale, 770 becomes 554.4 points, which is again 7.7 inches.
        Dim gfx As Graphics = ev.Graphics
        ' Mono's printer Graphics takes a unit as a point, not as 1/100 inch as the preview does.
        If Type.GetType("Mono.Runtime") IsNot Nothing And Not CType(sender, PrintDocument).PrintController.IsPreview Then gfx.ScaleTransform(72 / 100, 72 / 100)

        ' The two logo words share the top edge y 50 and start 25 units apart, so a larger logo
        ' font would make them overlap.
        gfx.DrawString("QX", fLogo, Brushes.Green, 50, 50)
        gfx.DrawString("Works", fLogo, Brushes.MidnightBlue, 75, 50)
        ' The title and subtitle start at x 200, which leaves the logo the space from 50 to 200.
        gfx.DrawString("Koletor 2.1", fn2, Brushes.Black, 200, 50)
        gfx.DrawString("Program pro výpočet účinnosti plochého lyrového kolektoru", fn1b, Brushes.Black, 200, 70)
        ' The rule runs from the left label column to 770, past where the right-hand units start,
        ' so it spans both columns.
        gfx.DrawLine(Pens.Black, 50, 90, 770, 90)
        ' Each section heading sits 20 units above its first row. This first heading leaves a
        ' 70-unit gap below the rule.
        gfx.DrawString("Návrhové parametry ", fn2, Brushes.Black, 50, 160)
        gfx.DrawString("Teplota vstupující látky ", fn1, Brushes.Black, 50, 180)
        ' The unit starts 40 units after the value (30 in the right column). DrawString at a point
        ' does not clip, so a long CStr result with many decimals runs into the unit text.
        gfx.DrawString(CStr(TeplotaIN), fn1, Brushes.Black, 310, 180)
        gfx.DrawString("°C", fn1, Brushes.Black, 350, 180)
        gfx.DrawString("Měrný hmotnostní tok teplonosné látky   ", fn1, Brushes.Black, 50, 200)
        gfx.DrawString(CStr(malem), fn1, Brushes.Black, 310, 200)
        gfx.DrawString("kg/s/m2", fn1, Brushes.Black, 350, 200)
        gfx.DrawString("Globální sluneční ozáření ", fn1, Brushes.Black, 50, 220)
        gfx.DrawString(CStr(G), fn1, Brushes.Black, 310, 220)
        gfx.DrawString("W/m2", fn1, Brushes.Black, 350, 220)
        gfx.DrawString("Teplota okolního vzduchu ", fn1, Brushes.Black, 50, 240)
        gfx.DrawString(CStr(Ta), fn1, Brushes.Black, 310, 240)
        gfx.DrawString("°C", fn1, Brushes.Black, 350, 240)
        ' The right column restarts at y 180, so each row height prints one left and one right
        ' parameter of the same section.
        gfx.DrawString("Relativní vlhkost vzduchu ", fn1, Brushes.Black, 430, 180)
        gfx.DrawString(CStr(fi), fn1, Brushes.Black, 690, 180)
        gfx.DrawString("%", fn1, Brushes.Black, 720, 180)
        gfx.DrawString("Rychlost proudění vzduchu (větru) ", fn1, Brushes.Black, 430, 200)
        gfx.DrawString(CStr(W), fn1, Brushes.Black, 690, 200)
        gfx.DrawString("m/s", fn1, Brushes.Black, 720, 200)
        gfx.DrawString("Sklon kolektoru ", fn1, Brushes.Black, 430, 220)
        gfx.DrawString(CStr(BetaSt), fn1, Brushes.Black, 690, 220)
        gfx.DrawString("°", fn1, Brushes.Black, 720, 220)
        gfx.DrawString("Zářivost obálky budovy ", fn1, Brushes.Black, 430, 240)
        gfx.DrawString(CStr(estr), fn1, Brushes.Black, 690, 240)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 240)


        ' Headings are placed by hand at 160, 260, 360, 440, 580, 660 and 740, so adding a row to
        ' a section means shifting every y that follows it.
        gfx.DrawString("Rozměry kolektoru ", fn2, Brushes.Black, 50, 260)
        gfx.DrawString("Výška kolektoru ", fn1, Brushes.Black, 50, 280)
        gfx.DrawString(CStr(La), fn1, Brushes.Black, 310, 280)
        gfx.DrawString("m", fn1, Brushes.Black, 350, 280)
        gfx.DrawString("Šířka kolektoru ", fn1, Brushes.Black, 50, 300)
        gfx.DrawString(CStr(Ha), fn1, Brushes.Black, 310, 300)
        gfx.DrawString("m", fn1, Brushes.Black, 350, 300)
        gfx.DrawString("Hloubka kolektoru ", fn1, Brushes.Black, 50, 320)
        ' Bcprint, Aaprint, Abprint and Rizolprint are drawn as stored, with no unit scaling,
        ' unlike the values multiplied by 1000.
        gfx.DrawString(CStr(Bcprint), fn1, Brushes.Black, 310, 320)
        gfx.DrawString("m", fn1, Brushes.Black, 350, 320)
        gfx.DrawString("Plocha kolektoru ", fn1, Brushes.Black, 50, 340)
        gfx.DrawString(CStr(Aaprint), fn1, Brushes.Black, 310, 340)
        gfx.DrawString("m2", fn1, Brushes.Black, 350, 340)

        gfx.DrawString("Plocha bočních stěn kolektoru ", fn1, Brushes.Black, 430, 280)
        gfx.DrawString(CStr(Abprint), fn1, Brushes.Black, 690, 280)
        gfx.DrawString("m2", fn1, Brushes.Black, 720, 280)
        gfx.DrawString("Tloušťka vzd. mezery zasklení - abs ", fn1, Brushes.Black, 430, 300)
        ' dp2abs, dz2abs and diz are kept in metres, so they are scaled by 1000 for the "mm" unit.
        ' Sspoje and Tspoje are kept as typed, in millimetres.
        gfx.DrawString(CStr(dp2abs * 1000), fn1, Brushes.Black, 690, 300)
        gfx.DrawString("mm", fn1, Brushes.Black, 720, 300)
        gfx.DrawString("Tloušťka vzd. mezery zasklení - rám ", fn1, Brushes.Black, 430, 320)
        gfx.DrawString(CStr(dz2abs * 1000), fn1, Brushes.Black, 690, 320)
        gfx.DrawString("mm", fn1, Brushes.Black, 720, 320)

        gfx.DrawString("Parametry absorbéru ", fn2, Brushes.Black, 50, 360)
        gfx.DrawString("Tloušťka absorbéru ", fn1, Brushes.Black, 50, 380)
        ' Worked example: a dabs of 0.004 m prints as the value 4 before "mm", apart from any
        ' binary rounding of the product.
        gfx.DrawString(CStr(dabs * 1000), fn1, Brushes.Black, 310, 380)
        gfx.DrawString("mm", fn1, Brushes.Black, 350, 380)
        gfx.DrawString("Pohltivost slunečního záření absorbéru ", fn1, Brushes.Black, 50, 400)
        gfx.DrawString(CStr(alfaAbs), fn1, Brushes.Black, 310, 400)
        gfx.DrawString("-", fn1, Brushes.Black, 350, 400)
        gfx.DrawString("Tepelná vodivost absorbéru ", fn1, Brushes.Black, 50, 420)
        gfx.DrawString(CStr(lambdaAbs), fn1, Brushes.Black, 310, 420)
        ' This unit sits at 340 instead of 350, 10 units nearer the value than the other
        ' left-column units.
        gfx.DrawString("W/mK", fn1, Brushes.Black, 340, 420)

        gfx.DrawString("Emisivita předního povrchu absorbéru ", fn1, Brushes.Black, 430, 380)
        gfx.DrawString(CStr(eabsp), fn1, Brushes.Black, 690, 380)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 380)
        gfx.DrawString("Emisivita zadního povrchu absorbéru ", fn1, Brushes.Black, 430, 400)
        gfx.DrawString(CStr(eabsz), fn1, Brushes.Black, 690, 400)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 400)
        gfx.DrawString("Materiál absorbéru ", fn1, Brushes.Black, 430, 420)
        ' Material names go through CStr and have no unit text beside them. The same holds for
        ' TypSpoje and MaterialIzol.
        gfx.DrawString(CStr(MaterialAbs), fn1, Brushes.Black, 690, 420)

        gfx.DrawString("Parametry potrubí registru ", fn2, Brushes.Black, 50, 440)
        gfx.DrawString("Délka trubek registru ", fn1, Brushes.Black, 50, 460)
        gfx.DrawString(CStr(Ltrubek), fn1, Brushes.Black, 310, 460)
        gfx.DrawString("m", fn1, Brushes.Black, 350, 460)
        gfx.DrawString("Počet trubek registru ", fn1, Brushes.Black, 50, 480)
        ' nt is a count, shown with "ks" as its unit.
        gfx.DrawString(CStr(nt), fn1, Brushes.Black, 310, 480)
        gfx.DrawString("ks", fn1, Brushes.Black, 350, 480)
        gfx.DrawString("Rozteč trubek registru ", fn1, Brushes.Black, 50, 500)
        gfx.DrawString(CStr(Roztec), fn1, Brushes.Black, 310, 500)
        gfx.DrawString("m", fn1, Brushes.Black, 350, 500)
        gfx.DrawString("Vnější průměr trubky ", fn1, Brushes.Black, 50, 520)
        gfx.DrawString(CStr(de * 1000), fn1, Brushes.Black, 310, 520)
        gfx.DrawString("mm", fn1, Brushes.Black, 350, 520)
        gfx.DrawString("Vnitřní průměr trubky ", fn1, Brushes.Black, 50, 540)
        gfx.DrawString(CStr(di * 1000), fn1, Brushes.Black, 310, 540)
        gfx.DrawString("mm", fn1, Brushes.Black, 350, 540)

        ' This row lies below the pipe section's last right-hand row at 540, so it has no
        ' right-hand partner.
        gfx.DrawString("Hmotnostní tok kolektorem ", fn1, Brushes.Black, 50, 560)
        gfx.DrawString(CStr(m), fn1, Brushes.Black, 310, 560)
        gfx.DrawString("kg/s", fn1, Brushes.Black, 350, 560)

        gfx.DrawString("Typ spoje ", fn1, Brushes.Black, 430, 460)
        gfx.DrawString(CStr(TypSpoje), fn1, Brushes.Black, 690, 460)
        gfx.DrawString("Šířka spoje ", fn1, Brushes.Black, 430, 480)
        gfx.DrawString(CStr(Sspoje), fn1, Brushes.Black, 690, 480)
        gfx.DrawString("mm", fn1, Brushes.Black, 720, 480)
        gfx.DrawString("Tloušťka spoje ", fn1, Brushes.Black, 430, 500)
        gfx.DrawString(CStr(Tspoje), fn1, Brushes.Black, 690, 500)
        gfx.DrawString("mm", fn1, Brushes.Black, 720, 500)
        gfx.DrawString("Tepelná vodivost spoje ", fn1, Brushes.Black, 430, 520)
        gfx.DrawString(CStr(Lambdaspoje), fn1, Brushes.Black, 690, 520)
        gfx.DrawString("W/mK", fn1, Brushes.Black, 720, 520)
        gfx.DrawString("Tepelná propustnost spoje ", fn1, Brushes.Black, 430, 540)
        ' cspoj is drawn with the same W/mK unit text as Lambdaspoje.
        gfx.DrawString(CStr(cspoj), fn1, Brushes.Black, 690, 540)
        gfx.DrawString("W/mK", fn1, Brushes.Black, 720, 540)

        gfx.DrawString("Parametry zasklení ", fn2, Brushes.Black, 50, 580)
        gfx.DrawString("Tloušťka zasklení ", fn1, Brushes.Black, 50, 600)
        gfx.DrawString(CStr(dskla * 1000), fn1, Brushes.Black, 310, 600)
        gfx.DrawString("mm", fn1, Brushes.Black, 350, 600)
        gfx.DrawString("Propustnost slunečního záření zasklení ", fn1, Brushes.Black, 50, 620)
        gfx.DrawString(CStr(taun), fn1, Brushes.Black, 310, 620)
        gfx.DrawString("-", fn1, Brushes.Black, 350, 620)
        gfx.DrawString("Odrazivost slunečního záření zasklení ", fn1, Brushes.Black, 50, 640)
        gfx.DrawString(CStr(ron), fn1, Brushes.Black, 310, 640)
        gfx.DrawString("-", fn1, Brushes.Black, 350, 640)

        gfx.DrawString("Emisivita vnějšího povrchu zasklení ", fn1, Brushes.Black, 430, 600)
        gfx.DrawString(CStr(ezp1), fn1, Brushes.Black, 690, 600)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 600)
        gfx.DrawString("Emisivita vnitřního povrchu zasklení ", fn1, Brushes.Black, 430, 620)
        gfx.DrawString(CStr(ezp2), fn1, Brushes.Black, 690, 620)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 620)
        gfx.DrawString("Tepelná vodivost zasklení ", fn1, Brushes.Black, 430, 640)
        gfx.DrawString(CStr(lambda0), fn1, Brushes.Black, 690, 640)
        gfx.DrawString("W/mK", fn1, Brushes.Black, 720, 640)

        ' The frame section has three rows in each column, at 680, 700 and 720.
        gfx.DrawString("Parametry rámu", fn2, Brushes.Black, 50, 660)
        gfx.DrawString("Materiál izolace", fn1, Brushes.Black, 50, 680)
        gfx.DrawString(CStr(MaterialIzol), fn1, Brushes.Black, 310, 680)
        gfx.DrawString("Tloušťka izolace", fn1, Brushes.Black, 50, 700)
        gfx.DrawString(CStr(diz * 1000), fn1, Brushes.Black, 310, 700)
        gfx.DrawString("mm", fn1, Brushes.Black, 350, 700)
        gfx.DrawString("Tepelná vodivost izolace", fn1, Brushes.Black, 50, 720)
        gfx.DrawString(CStr(lambdaiz), fn1, Brushes.Black, 310, 720)
        gfx.DrawString("W/mK", fn1, Brushes.Black, 350, 720)
        gfx.DrawString("Tepelný odpor izolace", fn1, Brushes.Black, 430, 680)
        gfx.DrawString(CStr(Rizolprint), fn1, Brushes.Black, 690, 680)
        gfx.DrawString("m2K/W", fn1, Brushes.Black, 720, 680)
        gfx.DrawString("Emisivita vnitřního povrchu rámu ", fn1, Brushes.Black, 430, 700)
        gfx.DrawString(CStr(eizol), fn1, Brushes.Black, 690, 700)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 700)
        gfx.DrawString("Emisivita vnějšího povrchu rámu", fn1, Brushes.Black, 430, 720)
        gfx.DrawString(CStr(ez1), fn1, Brushes.Black, 690, 720)
        gfx.DrawString("-", fn1, Brushes.Black, 720, 720)
        ' This heading at y 740 is the last item drawn. At 1/100 inch it sits 7.4 inches down, so
        ' all the content fits on one page.
        gfx.DrawString("Výsledky ", fn2, Brushes.Black, 50, 740)

        ' Disposal must come after the last DrawString. The Brushes and Pens members are shared
        ' system objects and are not disposed here, and the Graphics belongs to the print
        ' controller.
        For Each pismo As Font In {fn1, fn1b, fn2, fLogo}
            pismo.Dispose()
        Next
        ' Clearing the local only drops this method's reference; the Graphics object stays owned
        ' by the caller.
        gfx = Nothing
        ' False ends the print job after this page, so anything placed below the page's printable
        ' area is lost rather than continued on a second page.
        ev.HasMorePages = False
    End Sub
End Module
